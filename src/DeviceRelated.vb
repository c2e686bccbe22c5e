' These are Entity Framework entity classes for a chain of device levels, three through seven,
' each tracked by an ObjectContext through EntityObject. Every level holds a key, an abbreviation,
' a name, a byte value and an optional active flag. Each level links to the level above through a
' single reference and to the level below through a collection, except the last level, which has
' no collection. Setters wrap each store in ReportPropertyChanging and ReportPropertyChanged so
' the context's change tracker records edits. The relationship manager keeps both ends of each
' link in step, so setting a child's parent also places the child in that parent's collection. The
' static Create methods build a detached instance with every non-nullable scalar filled in.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Serializable plus DataContract with IsReference lets the data contract serializer write each
''' object once and refer back to it. This matters because a DeviceLevel3 and its DeviceLevel4
''' children point at each other, and without reference tracking the serializer would recurse around
''' that cycle.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel3")>
<DataContract(IsReference:=True)>
Public Class DeviceLevel3
    Inherits EntityObject


    ''' <summary>
    ''' Builds a new, unattached instance by going through the property setters rather than the
    ''' fields, so each value gets the same null check and change notification as later edits.
    ''' DeviceL3Active stays Nothing and no parent or child link is set. A Nothing abbreviation or
    ''' name makes the string setter throw, so no instance is returned in that case.
    ''' </summary>
    Public Shared Function CreateDeviceLevel3(deviceL3Id As Integer, deviceL3Abbrv As String, deviceL3Name As String, deviceL3Value As Byte) As DeviceLevel3
        Dim deviceLevel3 As New DeviceLevel3()
        deviceLevel3.DeviceL3Id = deviceL3Id
        deviceLevel3.DeviceL3Abbrv = deviceL3Abbrv
        deviceLevel3.DeviceL3Name = deviceL3Name
        deviceLevel3.DeviceL3Value = deviceL3Value
        Return deviceLevel3
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL3Id() As Integer
        Get
            Return _DeviceL3Id
        End Get
        Set(value As Integer)
            ' The key setter skips the notification pair when the value is unchanged. Entity
            ' Framework rejects changes to key members of an attached entity in
            ' ReportPropertyChanging, so this guard lets code reassign the same key without an
            ' exception. On a fresh object the field starts at 0, so CreateDeviceLevel3(0, ...)
            ' leaves the key at 0 with no notification, while CreateDeviceLevel3(12, ...) reports
            ' a change from 0 to 12.
            If _DeviceL3Id <> value Then
                ReportPropertyChanging("DeviceL3Id")
                _DeviceL3Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeviceL3Id")
            End If
        End Set
    End Property
    Private _DeviceL3Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL3Abbrv() As String
        Get
            Return _DeviceL3Abbrv
        End Get
        Set(value As String)
            ' Unlike the key, there is no equality check here, so assigning the same text still
            ' sends the changing and changed notifications to the tracker.
            ReportPropertyChanging("DeviceL3Abbrv")
            ' The False argument marks the column as not nullable, so SetValidValue throws a
            ' ConstraintException for Nothing instead of storing it. The changing notification has
            ' already been raised by the time that exception is thrown.
            _DeviceL3Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL3Abbrv")
        End Set
    End Property
    Private _DeviceL3Abbrv As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL3Name() As String
        Get
            Return _DeviceL3Name
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL3Name")
            ' The same non-nullable rule as the abbreviation applies: a Nothing name throws rather
            ' than being stored.
            _DeviceL3Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL3Name")
        End Set
    End Property
    Private _DeviceL3Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL3Value() As Byte
        Get
            Return _DeviceL3Value
        End Get
        Set(value As Byte)
            ' Byte limits the value to 0 through 255. A caller holding a wider integer must
            ' convert it first, and Visual Basic's CByte throws OverflowException for 256 rather
            ' than wrapping it to 0.
            ReportPropertyChanging("DeviceL3Value")
            _DeviceL3Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL3Value")
        End Set
    End Property
    Private _DeviceL3Value As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DeviceL3Active() As Nullable(Of Boolean)
        Get
            ' Nullable(Of Boolean) gives three states: True, False, or Nothing when the column
            ' holds no value. Readers should test HasValue before reading Value.
            Return _DeviceL3Active
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("DeviceL3Active")
            ' Because the attribute declares IsNullable True, SetValidValue lets Nothing through
            ' unchanged.
            _DeviceL3Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL3Active")
        End Set
    End Property
    Private _DeviceL3Active As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel3_DeviceLevel2", "DeviceLevel2")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel2() As DeviceLevel2
        Get
            ' Reads the parent through the reference object. The result is Nothing until the
            ' related row has been loaded into the context, for example by Load on the reference
            ' or an Include in the query.
            Return Me.DeviceLevel2Reference.Value
        End Get
        Set(value As DeviceLevel2)
            ' Assigning here goes through the reference, so the relationship manager also updates
            ' the other end of the association. Assigning Nothing removes the link.
            Me.DeviceLevel2Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DeviceLevel2Reference() As EntityReference(Of DeviceLevel2)
        Get
            ' The association name must match the one declared in the model, and the role name
            ' selects which end this property navigates to. A mismatch in either string fails only
            ' at run time, not at compile time.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel2)("SE0085VMSModel.FK_DeviceLevel3_DeviceLevel2", "DeviceLevel2")
        End Get
        Set(value As EntityReference(Of DeviceLevel2))
            ' A Nothing reference is ignored, which leaves any existing reference in place. A
            ' non-null one is bound into this entity's relationship manager, the path a
            ' deserializer takes when restoring the member.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel2)("SE0085VMSModel.FK_DeviceLevel3_DeviceLevel2", "DeviceLevel2", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel4_DeviceLevel3", "DeviceLevel4")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel4() As EntityCollection(Of DeviceLevel4)
        Get
            ' Returns the live child collection for FK_DeviceLevel4_DeviceLevel3. DeviceLevel4's
            ' DeviceLevel3Reference uses the same association string, and that shared string is
            ' what ties the two ends together, so both literals must stay identical. The
            ' collection is empty rather than Nothing when no children are loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel4)("SE0085VMSModel.FK_DeviceLevel4_DeviceLevel3", "DeviceLevel4")
        End Get
        Set(value As EntityCollection(Of DeviceLevel4))
            If value IsNot Nothing Then
                ' As with the reference, Nothing is ignored and a supplied collection is bound in,
                ' which is how deserialized children are restored.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel4)("SE0085VMSModel.FK_DeviceLevel4_DeviceLevel3", "DeviceLevel4", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' DeviceLevel4 repeats the same pattern one level down, sitting between DeviceLevel3 as its parent
''' and DeviceLevel5 as its children. It shares IsReference serialization for the same cycle reason.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel4")>
<DataContract(IsReference:=True)>
Public Class DeviceLevel4
    Inherits EntityObject


    ''' <summary>
    ''' For example, CreateDeviceLevel4(7, abbrv, name, 3) returns an instance with key 7 and value
    ''' 3. DeviceL4Active is Nothing and DeviceLevel3 is Nothing until a parent is assigned or the
    ''' entity is attached and loaded.
    ''' </summary>
    Public Shared Function CreateDeviceLevel4(deviceL4Id As Integer, deviceL4Abbrv As String, deviceL4Name As String, deviceL4Value As Byte) As DeviceLevel4
        Dim deviceLevel4 As New DeviceLevel4()
        deviceLevel4.DeviceL4Id = deviceL4Id
        deviceLevel4.DeviceL4Abbrv = deviceL4Abbrv
        deviceLevel4.DeviceL4Name = deviceL4Name
        deviceLevel4.DeviceL4Value = deviceL4Value
        Return deviceLevel4
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL4Id() As Integer
        Get
            Return _DeviceL4Id
        End Get
        Set(value As Integer)
            ' This equality guard is what allows a same-value key assignment on a tracked entity.
            ' A real change to the key of an attached DeviceLevel4 still reaches
            ' ReportPropertyChanging and is refused there.
            If _DeviceL4Id <> value Then
                ReportPropertyChanging("DeviceL4Id")
                _DeviceL4Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeviceL4Id")
            End If
        End Set
    End Property
    Private _DeviceL4Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL4Abbrv() As String
        Get
            Return _DeviceL4Abbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL4Abbrv")
            ' A Nothing abbreviation throws a ConstraintException here, after the changing
            ' notification has been raised.
            _DeviceL4Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL4Abbrv")
        End Set
    End Property
    Private _DeviceL4Abbrv As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL4Name() As String
        Get
            Return _DeviceL4Name
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL4Name")
            _DeviceL4Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL4Name")
        End Set
    End Property
    Private _DeviceL4Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL4Value() As Byte
        Get
            Return _DeviceL4Value
        End Get
        Set(value As Byte)
            ReportPropertyChanging("DeviceL4Value")
            ' The byte range of 0 to 255 is enforced by the type itself before this line runs, so
            ' SetValidValue has nothing further to check for a Byte.
            _DeviceL4Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL4Value")
        End Set
    End Property
    Private _DeviceL4Value As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DeviceL4Active() As Nullable(Of Boolean)
        Get
            Return _DeviceL4Active
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("DeviceL4Active")
            ' A Nothing flag is accepted and stored as no value, in line with IsNullable True.
            _DeviceL4Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL4Active")
        End Set
    End Property
    Private _DeviceL4Active As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel4_DeviceLevel3", "DeviceLevel3")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel3() As DeviceLevel3
        Get
            ' The parent is read from the FK_DeviceLevel4_DeviceLevel3 reference, the same
            ' association DeviceLevel3 exposes as its DeviceLevel4 collection.
            Return Me.DeviceLevel3Reference.Value
        End Get
        Set(value As DeviceLevel3)
            ' Setting the parent here also makes this DeviceLevel4 appear in that DeviceLevel3's
            ' DeviceLevel4 collection, and it drops the entity from the previous parent's
            ' collection if there was one.
            Me.DeviceLevel3Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DeviceLevel3Reference() As EntityReference(Of DeviceLevel3)
        Get
            ' The association string matches the one in DeviceLevel3's DeviceLevel4 getter, while
            ' the role name differs ("DeviceLevel3" here, "DeviceLevel4" there) to pick the
            ' opposite end.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel3)("SE0085VMSModel.FK_DeviceLevel4_DeviceLevel3", "DeviceLevel3")
        End Get
        Set(value As EntityReference(Of DeviceLevel3))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel3)("SE0085VMSModel.FK_DeviceLevel4_DeviceLevel3", "DeviceLevel3", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel5_DeviceLevel4", "DeviceLevel5")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel5() As EntityCollection(Of DeviceLevel5)
        Get
            ' Returns the children joined through FK_DeviceLevel5_DeviceLevel4. Adding a
            ' DeviceLevel5 to this collection sets that child's DeviceLevel4 reference to this
            ' instance.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel5)("SE0085VMSModel.FK_DeviceLevel5_DeviceLevel4", "DeviceLevel5")
        End Get
        Set(value As EntityCollection(Of DeviceLevel5))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel5)("SE0085VMSModel.FK_DeviceLevel5_DeviceLevel4", "DeviceLevel5", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' The attribute order differs from the other classes, which has no effect. DeviceLevel5 links up
''' to DeviceLevel4 and down to DeviceLevel6.
''' </summary>
<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel5")>
Public Class DeviceLevel5
    Inherits EntityObject


    ''' <summary>
    ''' Only the four non-nullable scalars are set. DeviceL5Active and both relationships stay empty
    ''' until assigned separately.
    ''' </summary>
    Public Shared Function CreateDeviceLevel5(deviceL5Id As Integer, deviceL5Abbrv As String, deviceL5Name As String, deviceL5Value As Byte) As DeviceLevel5
        Dim deviceLevel5 As New DeviceLevel5()
        deviceLevel5.DeviceL5Id = deviceL5Id
        deviceLevel5.DeviceL5Abbrv = deviceL5Abbrv
        deviceLevel5.DeviceL5Name = deviceL5Name
        deviceLevel5.DeviceL5Value = deviceL5Value
        Return deviceLevel5
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL5Id() As Integer
        Get
            Return _DeviceL5Id
        End Get
        Set(value As Integer)
            ' On a new object, CreateDeviceLevel5(0, ...) hits this guard with 0 against 0 and
            ' skips notification, while any other key is reported and stored.
            If _DeviceL5Id <> value Then
                ReportPropertyChanging("DeviceL5Id")
                _DeviceL5Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeviceL5Id")
            End If
        End Set
    End Property
    Private _DeviceL5Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL5Abbrv() As String
        Get
            Return _DeviceL5Abbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL5Abbrv")
            _DeviceL5Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL5Abbrv")
        End Set
    End Property
    Private _DeviceL5Abbrv As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL5Name() As String
        Get
            Return _DeviceL5Name
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL5Name")
            ' A Nothing name is rejected by the non-nullable check, while any non-null string is
            ' stored as given, with no trimming or length check in this code.
            _DeviceL5Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL5Name")
        End Set
    End Property
    Private _DeviceL5Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL5Value() As Byte
        Get
            Return _DeviceL5Value
        End Get
        Set(value As Byte)
            ReportPropertyChanging("DeviceL5Value")
            ' A Byte arrives already inside 0 to 255, so the stored value always fits the column
            ' type the model declares.
            _DeviceL5Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL5Value")
        End Set
    End Property
    Private _DeviceL5Value As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DeviceL5Active() As Nullable(Of Boolean)
        Get
            Return _DeviceL5Active
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("DeviceL5Active")
            ' Nothing, True and False are all accepted here. Because this setter has no equality
            ' check, reassigning the current state still raises notifications.
            _DeviceL5Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL5Active")
        End Set
    End Property
    Private _DeviceL5Active As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel5_DeviceLevel4", "DeviceLevel4")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel4() As DeviceLevel4
        Get
            ' Reads the DeviceLevel4 parent through DeviceLevel4Reference. If no parent row is
            ' loaded, the result is Nothing even when the database has a linked row.
            Return Me.DeviceLevel4Reference.Value
        End Get
        Set(value As DeviceLevel4)
            ' Assigning a parent links through FK_DeviceLevel5_DeviceLevel4, and the relationship
            ' manager adds this entity to that parent's DeviceLevel5 collection.
            Me.DeviceLevel4Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DeviceLevel4Reference() As EntityReference(Of DeviceLevel4)
        Get
            ' The association and role strings must agree with the DeviceLevel5 collection getter
            ' on DeviceLevel4, which uses the same association name with the opposite role.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel4)("SE0085VMSModel.FK_DeviceLevel5_DeviceLevel4", "DeviceLevel4")
        End Get
        Set(value As EntityReference(Of DeviceLevel4))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel4)("SE0085VMSModel.FK_DeviceLevel5_DeviceLevel4", "DeviceLevel4", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel6_DeviceLevel5", "DeviceLevel6")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel6() As EntityCollection(Of DeviceLevel6)
        Get
            ' Returns the DeviceLevel6 children joined through FK_DeviceLevel6_DeviceLevel5. The
            ' collection is never Nothing, even when no child has been loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel6)("SE0085VMSModel.FK_DeviceLevel6_DeviceLevel5", "DeviceLevel6")
        End Get
        Set(value As EntityCollection(Of DeviceLevel6))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel6)("SE0085VMSModel.FK_DeviceLevel6_DeviceLevel5", "DeviceLevel6", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' DeviceLevel6 has DeviceLevel5 as its parent and DeviceLevel7 as its children, with the same
''' scalar shape as the other levels.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel6")>
<DataContract(IsReference:=True)>
Public Class DeviceLevel6
    Inherits EntityObject


    ''' <summary>
    ''' The factory fills the key, abbreviation, name and value through their setters. Either string
    ''' being Nothing stops creation with an exception.
    ''' </summary>
    Public Shared Function CreateDeviceLevel6(deviceL6Id As Integer, deviceL6Abbrv As String, deviceL6Name As String, deviceL6Value As Byte) As DeviceLevel6
        Dim deviceLevel6 As New DeviceLevel6()
        deviceLevel6.DeviceL6Id = deviceL6Id
        deviceLevel6.DeviceL6Abbrv = deviceL6Abbrv
        deviceLevel6.DeviceL6Name = deviceL6Name
        deviceLevel6.DeviceL6Value = deviceL6Value
        Return deviceLevel6
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL6Id() As Integer
        Get
            Return _DeviceL6Id
        End Get
        Set(value As Integer)
            ' This guard skips reporting when the key does not change. A real change on an
            ' attached entity is refused inside ReportPropertyChanging.
            If _DeviceL6Id <> value Then
                ReportPropertyChanging("DeviceL6Id")
                _DeviceL6Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeviceL6Id")
            End If
        End Set
    End Property
    Private _DeviceL6Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL6Abbrv() As String
        Get
            Return _DeviceL6Abbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL6Abbrv")
            ' The False argument makes a Nothing abbreviation throw rather than be stored.
            _DeviceL6Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL6Abbrv")
        End Set
    End Property
    Private _DeviceL6Abbrv As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL6Name() As String
        Get
            Return _DeviceL6Name
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL6Name")
            _DeviceL6Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL6Name")
        End Set
    End Property
    Private _DeviceL6Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL6Value() As Byte
        Get
            Return _DeviceL6Value
        End Get
        Set(value As Byte)
            ReportPropertyChanging("DeviceL6Value")
            ' This uses the same Byte storage as the other levels, so values above 255 must be
            ' rejected or converted before they reach this setter.
            _DeviceL6Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL6Value")
        End Set
    End Property
    Private _DeviceL6Value As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DeviceL6Active() As Nullable(Of Boolean)
        Get
            Return _DeviceL6Active
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("DeviceL6Active")
            _DeviceL6Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL6Active")
        End Set
    End Property
    Private _DeviceL6Active As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel6_DeviceLevel5", "DeviceLevel5")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel5() As DeviceLevel5
        Get
            ' Reads the DeviceLevel5 parent through the FK_DeviceLevel6_DeviceLevel5 reference.
            Return Me.DeviceLevel5Reference.Value
        End Get
        Set(value As DeviceLevel5)
            ' Setting the parent here moves this DeviceLevel6 into the new parent's DeviceLevel6
            ' collection. Assigning Nothing detaches it from its current parent.
            Me.DeviceLevel5Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DeviceLevel5Reference() As EntityReference(Of DeviceLevel5)
        Get
            ' The association string here is identical to the one in DeviceLevel5's DeviceLevel6
            ' getter, which is what pairs the two ends.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel5)("SE0085VMSModel.FK_DeviceLevel6_DeviceLevel5", "DeviceLevel5")
        End Get
        Set(value As EntityReference(Of DeviceLevel5))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel5)("SE0085VMSModel.FK_DeviceLevel6_DeviceLevel5", "DeviceLevel5", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel7_DeviceLevel6", "DeviceLevel7")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel7() As EntityCollection(Of DeviceLevel7)
        Get
            ' Returns the DeviceLevel7 children through FK_DeviceLevel7_DeviceLevel6. Adding to
            ' this collection sets each child's DeviceLevel6 reference.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel7)("SE0085VMSModel.FK_DeviceLevel7_DeviceLevel6", "DeviceLevel7")
        End Get
        Set(value As EntityCollection(Of DeviceLevel7))
            ' A Nothing collection is ignored, so a deserializer that omits children leaves the
            ' relationship untouched.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel7)("SE0085VMSModel.FK_DeviceLevel7_DeviceLevel6", "DeviceLevel7", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' DeviceLevel7 ends the chain, with a parent reference to DeviceLevel6 and no child collection.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel7")>
<DataContract(IsReference:=True)>
Public Class DeviceLevel7
    Inherits EntityObject


    ''' <summary>
    ''' The factory returns an instance with DeviceL7Active left as Nothing and no DeviceLevel6
    ''' parent, so a parent must be set before the row can satisfy the association.
    ''' </summary>
    Public Shared Function CreateDeviceLevel7(deviceL7Id As Integer, deviceL7Abbrv As String, deviceL7Name As String, deviceL7Value As Byte) As DeviceLevel7
        Dim deviceLevel7 As New DeviceLevel7()
        deviceLevel7.DeviceL7Id = deviceL7Id
        deviceLevel7.DeviceL7Abbrv = deviceL7Abbrv
        deviceLevel7.DeviceL7Name = deviceL7Name
        deviceLevel7.DeviceL7Value = deviceL7Value
        Return deviceLevel7
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL7Id() As Integer
        Get
            Return _DeviceL7Id
        End Get
        Set(value As Integer)
            ' This guard skips the notification pair when the key is unchanged. For example,
            ' assigning 9 to a key already at 9 changes nothing and raises no notification.
            If _DeviceL7Id <> value Then
                ReportPropertyChanging("DeviceL7Id")
                _DeviceL7Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeviceL7Id")
            End If
        End Set
    End Property
    Private _DeviceL7Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL7Abbrv() As String
        Get
            Return _DeviceL7Abbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL7Abbrv")
            ' A Nothing abbreviation throws the constraint error, following the IsNullable False
            ' declared on the attribute.
            _DeviceL7Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL7Abbrv")
        End Set
    End Property
    Private _DeviceL7Abbrv As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL7Name() As String
        Get
            Return _DeviceL7Name
        End Get
        Set(value As String)
            ReportPropertyChanging("DeviceL7Name")
            _DeviceL7Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DeviceL7Name")
        End Set
    End Property
    Private _DeviceL7Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DeviceL7Value() As Byte
        Get
            Return _DeviceL7Value
        End Get
        Set(value As Byte)
            ReportPropertyChanging("DeviceL7Value")
            ' The byte value is stored unchanged. Because this setter has no equality check,
            ' reassigning the same byte still raises notifications.
            _DeviceL7Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL7Value")
        End Set
    End Property
    Private _DeviceL7Value As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DeviceL7Active() As Nullable(Of Boolean)
        Get
            Return _DeviceL7Active
        End Get
        Set(value As Nullable(Of Boolean))
            ' Nothing here means the active state is unknown, which is distinct from False.
            ReportPropertyChanging("DeviceL7Active")
            _DeviceL7Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeviceL7Active")
        End Set
    End Property
    Private _DeviceL7Active As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_DeviceLevel7_DeviceLevel6", "DeviceLevel6")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    Public Property DeviceLevel6() As DeviceLevel6
        Get
            ' Reads the DeviceLevel6 parent through the FK_DeviceLevel7_DeviceLevel6 reference.
            ' The result is Nothing until the parent row is loaded.
            Return Me.DeviceLevel6Reference.Value
        End Get
        Set(value As DeviceLevel6)
            ' Assigning a DeviceLevel6 adds this entity to that parent's DeviceLevel7 collection
            ' through relationship fixup.
            Me.DeviceLevel6Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DeviceLevel6Reference() As EntityReference(Of DeviceLevel6)
        Get
            ' The association name matches DeviceLevel6's DeviceLevel7 getter, and the
            ' "DeviceLevel6" role selects the parent end.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel6)("SE0085VMSModel.FK_DeviceLevel7_DeviceLevel6", "DeviceLevel6")
        End Get
        Set(value As EntityReference(Of DeviceLevel6))
            ' A Nothing reference is skipped. A non-null one is bound into this entity's
            ' relationship manager, as when restoring a serialized entity.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel6)("SE0085VMSModel.FK_DeviceLevel7_DeviceLevel6", "DeviceLevel6", value)
            End If
        End Set
    End Property

End Class
