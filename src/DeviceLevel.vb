' Defines Entity Framework entity classes for two parent-child chains. In the first, a
' DefectLevel5 belongs to one DefectLevel4 and owns DefectLevel6 rows, which in turn own
' DefectLevel7 rows; in the second, a DeviceLevel1 owns DeviceLevel2 rows, which in turn own
' DeviceLevel3 rows. Each class has a shared Create factory that fills the non-nullable columns.
' Its scalar setters bracket every field write with ReportPropertyChanging and
' ReportPropertyChanged so the change tracker and property-change listeners see it. Links between
' levels are not kept in fields: every navigation property goes through the entity's
' RelationshipManager, using an association name and role name that must match the conceptual
' model exactly or the call fails at run time.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Middle of the defect chain: it points up to one DefectLevel4 and down to many DefectLevel6.
''' DataContract with IsReference lets the DataContractSerializer write shared and circular
''' parent-child references once instead of recursing, and Serializable permits binary serialization
''' of the same graph.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DefectLevel5")> _
<DataContractAttribute(IsReference:=True)> _
<Serializable()> _
Public Class DefectLevel5
    Inherits EntityObject

#Region "Factory Method"
	
    ''' <summary>
    ''' Create a new DefectLevel5 object.
    ''' </summary>
    ''' <param name="defectL5Id">Initial value of DefectL5Id.</param>
    ''' <param name="defectL5Abbrv">Initial value of DefectL5Abbrv.</param>
    ''' <param name="defectL5Name">Initial value of DefectL5Name.</param>
    ''' <param name="defectL5Value">Initial value of DefectL5Value.</param>
    Public Shared Function CreateDefectLevel5(defectL5Id As Integer, defectL5Abbrv As String, defectL5Name As String, defectL5Value As Byte) As DefectLevel5
        ' Sets only the four non-nullable columns, through the public setters so that notification
        ' and validation run. DefectL5Active stays Nothing and no DefectLevel4 is linked. For
        ' example, CreateDefectLevel5(3, "AB", "Crack", 2) yields key 3, value 2 and Active
        ' Nothing. A Nothing abbreviation or name throws inside the setter, so no entity is
        ' returned.
        Dim newDefectLevel5 As New DefectLevel5()
        newDefectLevel5.DefectL5Id = defectL5Id
        newDefectLevel5.DefectL5Abbrv = defectL5Abbrv
        newDefectLevel5.DefectL5Name = defectL5Name
        newDefectLevel5.DefectL5Value = defectL5Value
        Return newDefectLevel5
    End Function 

#End Region

#Region "Primitive Properties"
	
    ''' <summary>
    ''' Entity key: the context identifies and tracks the row by this value, so two entities
    ''' attached to one context must not share it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute> _
    Public Property DefectL5Id() As Integer
        Get
            Return Me._DefectL5Id
        End Get
        Set
            ' The equality check makes assigning the current key a no-op. A different value goes
            ' through ReportPropertyChanging, which the Entity Framework rejects for the key of an
            ' entity that is already attached and unchanged, so keys are meant to be set before
            ' attaching.
            If Me._DefectL5Id <> value Then
                Me.ReportPropertyChanging("DefectL5Id")
                Me._DefectL5Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DefectL5Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key, 0 until the factory or setter writes it.
    ''' </summary>
    Private _DefectL5Id As Integer
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute> _
    Public Property DefectL5Abbrv() As String
        Get
            Return Me._DefectL5Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DefectL5Abbrv")
            ' The False argument marks the column non-nullable, so assigning Nothing throws a
            ' ConstraintException instead of storing it. Unlike the key setter, there is no
            ' equality check, so assigning the same string still reports a change and marks the
            ' property modified for the next save.
            Me._DefectL5Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL5Abbrv")
        End Set
    End Property
    Private _DefectL5Abbrv As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute> _
    Public Property DefectL5Name() As String
        Get
            Return Me._DefectL5Name
        End Get
        Set
            Me.ReportPropertyChanging("DefectL5Name")
            Me._DefectL5Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL5Name")
        End Set
    End Property
    Private _DefectL5Name As String
	
    ''' <summary>
    ''' Byte column, so only 0 to 255 fit; SetValidValue returns non-nullable value types unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute> _
    Public Property DefectL5Value() As Byte
        Get
            Return Me._DefectL5Value
        End Get
        Set
            Me.ReportPropertyChanging("DefectL5Value")
            Me._DefectL5Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL5Value")
        End Set
    End Property
    Private _DefectL5Value As Byte
	
    ''' <summary>
    ''' The only nullable column. The factory leaves it Nothing, so readers must handle True, False
    ''' and Nothing separately.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute> _
    Public Property DefectL5Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._DefectL5Active
        End Get
        Set
            Me.ReportPropertyChanging("DefectL5Active")
            Me._DefectL5Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL5Active")
        End Set
    End Property
    Private _DefectL5Active As Global.System.Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"
	
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the parent out of XML and SOAP output, where
    ''' child-to-parent-to-children would recurse. DataMember still includes it for the
    ''' DataContractSerializer, whose reference tracking handles the cycle.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel5_DefectLevel4", "DefectLevel4")> _
    Public Property DefectLevel4() As DefectLevel4
        Get
            ' Returns the Value of the EntityReference for this association, which is Nothing when
            ' no DefectLevel4 is related or the related entity is not present in the context.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel4").Value
        End Get
        Set
            ' Assigning through the reference updates both ends: this entity joins the new
            ' DefectLevel4's side of the association and leaves the old one's. Assigning Nothing
            ' removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel4").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself so callers can check IsLoaded, call Load or set its
    ''' EntityKey to relate by key alone. Browsable(false) hides it from property grids.
    ''' </summary>
    <BrowsableAttribute(false)> _
    <DataMemberAttribute()> _
    Public Property DefectLevel4Reference() As EntityReference(Of DefectLevel4)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel4")
        End Get
        Set
            ' A Nothing value is skipped, so a serializer writing an empty member cannot wipe the
            ' existing reference. InitializeRelatedReference wires a reference built outside the
            ' context, as deserialization produces, into this entity's relationship manager.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel4", value)
            End If
        End Set
    End Property
	
    ''' <summary>
    ''' Children of this defect level. Adding a DefectLevel6 here sets that child's DefectLevel5 end
    ''' as well, since both sides share one association.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel6_DefectLevel5", "DefectLevel6")> _
    Public Property DefectLevel6() As EntityCollection(Of DefectLevel6)
        Get
            ' GetRelatedCollection hands back the manager's collection for this association,
            ' creating it if needed, so the getter yields an empty collection rather than Nothing
            ' when there are no children.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel6")
        End Get
        Set
            If (Not value Is Nothing) Then
                ' Replacing the collection is for deserialization. Nothing is ignored and leaves
                ' the current collection in place.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel6", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Third level of the defect chain: one DefectLevel5 parent above, many DefectLevel7 children
''' below, with the same serialization setup as DefectLevel5.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DefectLevel6")> _
<DataContractAttribute(IsReference:=True)> _
<Serializable()> _
Public Class DefectLevel6
    Inherits EntityObject

#Region "Factory Method"
	
    ''' <summary>
    ''' Create a new DefectLevel6 object.
    ''' </summary>
    ''' <param name="defectL6Id">Initial value of DefectL6Id.</param>
    ''' <param name="defectL6Abbrv">Initial value of DefectL6Abbrv.</param>
    ''' <param name="defectL6Name">Initial value of DefectL6Name.</param>
    ''' <param name="defectL6Value">Initial value of DefectL6Value.</param>
    Public Shared Function CreateDefectLevel6(defectL6Id As Integer, defectL6Abbrv As String, defectL6Name As String, defectL6Value As Byte) As DefectLevel6
        ' Fills key, abbreviation, name and value only; DefectL6Active stays Nothing and the
        ' parent DefectLevel5 must be linked separately before the row can satisfy its foreign
        ' key.
        Dim newDefectLevel6 As New DefectLevel6()
        newDefectLevel6.DefectL6Id = defectL6Id
        newDefectLevel6.DefectL6Abbrv = defectL6Abbrv
        newDefectLevel6.DefectL6Name = defectL6Name
        newDefectLevel6.DefectL6Value = defectL6Value
        Return newDefectLevel6
    End Function 

#End Region

#Region "Primitive Properties"
	
    ''' <summary>
    ''' Key property; it must be unique among DefectLevel6 entities in one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL6Id() As Integer
        Get
            Return Me._DefectL6Id
        End Get
        Set
            ' Skipping notification on an unchanged key keeps re-assignment harmless; a real
            ' change to an attached entity's key is refused by the change tracker.
            If Me._DefectL6Id <> value Then
                Me.ReportPropertyChanging("DefectL6Id")
                Me._DefectL6Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DefectL6Id")
            End If
        End Set
    End Property
    Private _DefectL6Id As Integer
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL6Abbrv() As String
        Get
            Return Me._DefectL6Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DefectL6Abbrv")
            ' Nothing is rejected here with a ConstraintException; an empty string is accepted,
            ' since SetValidValue checks only for Nothing.
            Me._DefectL6Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL6Abbrv")
        End Set
    End Property
    Private _DefectL6Abbrv As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL6Name() As String
        Get
            Return Me._DefectL6Name
        End Get
        Set
            Me.ReportPropertyChanging("DefectL6Name")
            Me._DefectL6Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL6Name")
        End Set
    End Property
    Private _DefectL6Name As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL6Value() As Byte
        Get
            Return Me._DefectL6Value
        End Get
        Set
            Me.ReportPropertyChanging("DefectL6Value")
            Me._DefectL6Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL6Value")
        End Set
    End Property
    Private _DefectL6Value As Byte
	
    ''' <summary>
    ''' Nullable flag, unset by the factory; Nothing is stored as is and reported as a change like
    ''' any other value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DefectL6Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._DefectL6Active
        End Get
        Set
            Me.ReportPropertyChanging("DefectL6Active")
            Me._DefectL6Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL6Active")
        End Set
    End Property
    Private _DefectL6Active As Global.System.Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"
	
    ''' <summary>
    ''' Hidden from XML and SOAP serialization to break the DefectLevel6-to-DefectLevel5 cycle, but
    ''' kept for data-contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel6_DefectLevel5", "DefectLevel5")> _
    Public Property DefectLevel5() As DefectLevel5
        Get
            ' Nothing when this row has no DefectLevel5 in the context. The association name here
            ' must match the one used by DefectLevel5's DefectLevel6 collection so both classes
            ' address the same relationship.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel5").Value
        End Get
        Set
            ' Setting a DefectLevel5 also adds this row to that parent's DefectLevel6 collection
            ' and removes it from any previous parent's.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel5").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Gives access to loading state and EntityKey for the parent link without fetching the parent
    ''' entity.
    ''' </summary>
    <BrowsableAttribute(false)> _
    <DataMemberAttribute()> _
    Public Property DefectLevel5Reference() As EntityReference(Of DefectLevel5)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel5")
        End Get
        Set
            ' A Nothing value leaves the current reference untouched; otherwise the given
            ' reference is attached to this entity's manager.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel6_DefectLevel5", "DefectLevel5", value)
            End If
        End Set
    End Property
	
    ''' <summary>
    ''' Children one level down. The association name FK_DefectLevel7_DefectLevel6 is shared with
    ''' DefectLevel7's DefectLevel6 reference.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel7_DefectLevel6", "DefectLevel7")> _
    Public Property DefectLevel7() As EntityCollection(Of DefectLevel7)
        Get
            ' Never Nothing: the manager creates an empty collection on first access.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel7)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel7")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel7)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel7", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Leaf of the defect chain: it has a DefectLevel6 parent and no child collection.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DefectLevel7")> _
<DataContractAttribute(IsReference:=True)> _
<Serializable()> _
Public Class DefectLevel7
    Inherits EntityObject

#Region "Factory Method"
	
    ''' <summary>
    ''' Create a new DefectLevel7 object.
    ''' </summary>
    ''' <param name="defectL7Id">Initial value of DefectL7Id.</param>
    ''' <param name="defectL7Abbrv">Initial value of DefectL7Abbrv.</param>
    ''' <param name="defectL7Name">Initial value of DefectL7Name.</param>
    ''' <param name="defectL7Value">Initial value of DefectL7Value.</param>
    Public Shared Function CreateDefectLevel7(defectL7Id As Integer, defectL7Abbrv As String, defectL7Name As String, defectL7Value As Byte) As DefectLevel7
        ' DefectL7Active is not set here and stays Nothing, and no DefectLevel6 is linked. For
        ' example, CreateDefectLevel7(9, "X", "Scratch", 0) gives a detached entity with value 0.
        Dim newDefectLevel7 As New DefectLevel7()
        newDefectLevel7.DefectL7Id = defectL7Id
        newDefectLevel7.DefectL7Abbrv = defectL7Abbrv
        newDefectLevel7.DefectL7Name = defectL7Name
        newDefectLevel7.DefectL7Value = defectL7Value
        Return newDefectLevel7
    End Function 

#End Region

#Region "Primitive Properties"
	
    ''' <summary>
    ''' Key of the leaf entity; one context may track only one DefectLevel7 per value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL7Id() As Integer
        Get
            Return Me._DefectL7Id
        End Get
        Set
            ' Equal values return early, so the factory's assignment of the default 0 to a new
            ' entity raises no notifications.
            If Me._DefectL7Id <> value Then
                Me.ReportPropertyChanging("DefectL7Id")
                Me._DefectL7Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DefectL7Id")
            End If
        End Set
    End Property
    Private _DefectL7Id As Integer
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL7Abbrv() As String
        Get
            Return Me._DefectL7Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DefectL7Abbrv")
            ' Non-nullable string: Nothing throws; the same text re-assigned still marks the
            ' property modified.
            Me._DefectL7Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL7Abbrv")
        End Set
    End Property
    Private _DefectL7Abbrv As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL7Name() As String
        Get
            Return Me._DefectL7Name
        End Get
        Set
            Me.ReportPropertyChanging("DefectL7Name")
            Me._DefectL7Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DefectL7Name")
        End Set
    End Property
    Private _DefectL7Name As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DefectL7Value() As Byte
        Get
            Return Me._DefectL7Value
        End Get
        Set
            Me.ReportPropertyChanging("DefectL7Value")
            Me._DefectL7Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL7Value")
        End Set
    End Property
    Private _DefectL7Value As Byte
	
    ''' <summary>
    ''' The only column that may be Nothing; callers should compare with True or use HasValue rather
    ''' than treating Nothing as False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DefectL7Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._DefectL7Active
        End Get
        Set
            Me.ReportPropertyChanging("DefectL7Active")
            Me._DefectL7Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DefectL7Active")
        End Set
    End Property
    Private _DefectL7Active As Global.System.Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"
	
    ''' <summary>
    ''' Only navigation upward; XML and SOAP serializers skip it to avoid parent-child loops.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel7_DefectLevel6", "DefectLevel6")> _
    Public Property DefectLevel6() As DefectLevel6
        Get
            ' Reads the related DefectLevel6 through the shared association, or Nothing if none is
            ' related in the context.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel6").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel6").Value = value
        End Set
    End Property
    ''' <summary>
    ''' The raw EntityReference, used for Load, IsLoaded or relating by EntityKey.
    ''' </summary>
    <BrowsableAttribute(false)> _
    <DataMemberAttribute()> _
    Public Property DefectLevel6Reference() As EntityReference(Of DefectLevel6)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel6")
        End Get
        Set
            ' Nothing is ignored so deserializing an empty member keeps the existing reference.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DefectLevel6)("SE0085VMSModel.FK_DefectLevel7_DefectLevel6", "DefectLevel6", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Root of the device chain: it has no parent navigation and owns DeviceLevel2 rows. Unlike the
''' other classes it also carries AssemLineId, which is a plain integer column rather than a
''' navigation.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel1")> _
<DataContractAttribute(IsReference:=True)> _
<Serializable()> _
Public Class DeviceLevel1
    Inherits EntityObject

#Region "Factory Method"
	
    ''' <summary>
    ''' Create a new DeviceLevel1 object.
    ''' </summary>
    ''' <param name="deviceL1Id">Initial value of DeviceL1Id.</param>
    ''' <param name="assemLineId">Initial value of AssemLineId.</param>
    ''' <param name="deviceL1Abbrv">Initial value of DeviceL1Abbrv.</param>
    ''' <param name="deviceL1Name">Initial value of DeviceL1Name.</param>
    ''' <param name="deviceL1Value">Initial value of DeviceL1Value.</param>
    Public Shared Function CreateDeviceLevel1(deviceL1Id As Integer, assemLineId As Integer, deviceL1Abbrv As String, deviceL1Name As String, deviceL1Value As Byte) As DeviceLevel1
        ' Sets five non-nullable columns, including AssemLineId. DeviceL1Active stays Nothing and
        ' the DeviceLevel2 collection starts empty.
        Dim newDeviceLevel1 As New DeviceLevel1()
        newDeviceLevel1.DeviceL1Id = deviceL1Id
        newDeviceLevel1.AssemLineId = assemLineId
        newDeviceLevel1.DeviceL1Abbrv = deviceL1Abbrv
        newDeviceLevel1.DeviceL1Name = deviceL1Name
        newDeviceLevel1.DeviceL1Value = deviceL1Value
        Return newDeviceLevel1
    End Function 

#End Region

#Region "Primitive Properties"
	
    ''' <summary>
    ''' Entity key for the device root; unique per context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL1Id() As Integer
        Get
            Return Me._DeviceL1Id
        End Get
        Set
            ' Guarded like the other keys: unchanged values cause no notification, and changing an
            ' attached entity's key is refused.
            If Me._DeviceL1Id <> value Then
                Me.ReportPropertyChanging("DeviceL1Id")
                Me._DeviceL1Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DeviceL1Id")
            End If
        End Set
    End Property
    Private _DeviceL1Id As Integer
	
    ''' <summary>
    ''' No navigation property is tied to this column, so any integer is accepted here and no
    ''' related entity is loaded from it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            ' No equality guard, so writing the same number still reports a change and flags the
            ' column as modified.
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL1Abbrv() As String
        Get
            Return Me._DeviceL1Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL1Abbrv")
            ' ConstraintException on Nothing, because the column is declared non-nullable.
            Me._DeviceL1Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DeviceL1Abbrv")
        End Set
    End Property
    Private _DeviceL1Abbrv As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL1Name() As String
        Get
            Return Me._DeviceL1Name
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL1Name")
            Me._DeviceL1Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DeviceL1Name")
        End Set
    End Property
    Private _DeviceL1Name As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL1Value() As Byte
        Get
            Return Me._DeviceL1Value
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL1Value")
            Me._DeviceL1Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeviceL1Value")
        End Set
    End Property
    Private _DeviceL1Value As Byte
	
    ''' <summary>
    ''' Three-state flag that may be Nothing; the factory never sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DeviceL1Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._DeviceL1Active
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL1Active")
            Me._DeviceL1Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeviceL1Active")
        End Set
    End Property
    Private _DeviceL1Active As Global.System.Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"
	
    ''' <summary>
    ''' Only navigation on the root, leading down to DeviceLevel2. XML and SOAP serializers skip it,
    ''' while the data-contract serializer keeps it with reference tracking.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DeviceLevel2_DeviceLevel1", "DeviceLevel2")> _
    Public Property DeviceLevel2() As EntityCollection(Of DeviceLevel2)
        Get
            ' Always returns the manager's collection, empty when there are no children; adding a
            ' DeviceLevel2 here also sets that child's DeviceLevel1.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel2)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel2")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel2)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel2", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Second level of the device chain: one DeviceLevel1 parent and many DeviceLevel3 children. It has
''' no assembly-line column of its own.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DeviceLevel2")> _
<DataContractAttribute(IsReference:=True)> _
<Serializable()> _
Public Class DeviceLevel2
    Inherits EntityObject

#Region "Factory Method"
	
    ''' <summary>
    ''' Create a new DeviceLevel2 object.
    ''' </summary>
    ''' <param name="deviceL2Id">Initial value of DeviceL2Id.</param>
    ''' <param name="deviceL2Abbrv">Initial value of DeviceL2Abbrv.</param>
    ''' <param name="deviceL2Name">Initial value of DeviceL2Name.</param>
    ''' <param name="deviceL2Value">Initial value of DeviceL2Value.</param>
    Public Shared Function CreateDeviceLevel2(deviceL2Id As Integer, deviceL2Abbrv As String, deviceL2Name As String, deviceL2Value As Byte) As DeviceLevel2
        ' Fills the four non-nullable columns; the DeviceLevel1 parent and DeviceL2Active are left
        ' unset.
        Dim newDeviceLevel2 As New DeviceLevel2()
        newDeviceLevel2.DeviceL2Id = deviceL2Id
        newDeviceLevel2.DeviceL2Abbrv = deviceL2Abbrv
        newDeviceLevel2.DeviceL2Name = deviceL2Name
        newDeviceLevel2.DeviceL2Value = deviceL2Value
        Return newDeviceLevel2
    End Function 

#End Region

#Region "Primitive Properties"
	
    ''' <summary>
    ''' Key property; two DeviceLevel2 entities in one context must differ here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL2Id() As Integer
        Get
            Return Me._DeviceL2Id
        End Get
        Set
            ' Early exit on an equal value; a different key on an attached entity is refused by
            ' the change tracker.
            If Me._DeviceL2Id <> value Then
                Me.ReportPropertyChanging("DeviceL2Id")
                Me._DeviceL2Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DeviceL2Id")
            End If
        End Set
    End Property
    Private _DeviceL2Id As Integer
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL2Abbrv() As String
        Get
            Return Me._DeviceL2Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL2Abbrv")
            ' Nothing throws a ConstraintException; any other string, including an empty one, is
            ' stored and reported.
            Me._DeviceL2Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DeviceL2Abbrv")
        End Set
    End Property
    Private _DeviceL2Abbrv As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL2Name() As String
        Get
            Return Me._DeviceL2Name
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL2Name")
            Me._DeviceL2Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("DeviceL2Name")
        End Set
    End Property
    Private _DeviceL2Name As String
	
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DeviceL2Value() As Byte
        Get
            Return Me._DeviceL2Value
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL2Value")
            Me._DeviceL2Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeviceL2Value")
        End Set
    End Property
    Private _DeviceL2Value As Byte
	
    ''' <summary>
    ''' Nullable flag; Nothing is a legal stored value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DeviceL2Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._DeviceL2Active
        End Get
        Set
            Me.ReportPropertyChanging("DeviceL2Active")
            Me._DeviceL2Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeviceL2Active")
        End Set
    End Property
    Private _DeviceL2Active As Global.System.Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"
	
    ''' <summary>
    ''' Upward link to the device root, excluded from XML and SOAP output to avoid a serialization
    ''' loop.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DeviceLevel2_DeviceLevel1", "DeviceLevel1")> _
    Public Property DeviceLevel1() As DeviceLevel1
        Get
            ' Returns the parent through FK_DeviceLevel2_DeviceLevel1, the same association that
            ' DeviceLevel1's collection uses, or Nothing if no parent is present.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel1)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel1").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel1)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel1").Value = value
        End Set
    End Property
    ''' <summary>
    ''' The EntityReference for the parent link, for loading or relating by key without the parent
    ''' object.
    ''' </summary>
    <BrowsableAttribute(false)> _
    <DataMemberAttribute()> _
    Public Property DeviceLevel1Reference() As EntityReference(Of DeviceLevel1)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DeviceLevel1)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel1")
        End Get
        Set
            ' Skips Nothing so an absent serialized member does not reset the reference.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DeviceLevel1)("SE0085VMSModel.FK_DeviceLevel2_DeviceLevel1", "DeviceLevel1", value)
            End If
        End Set
    End Property
	
    ''' <summary>
    ''' Downward link to DeviceLevel3 through FK_DeviceLevel3_DeviceLevel2.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DeviceLevel3_DeviceLevel2", "DeviceLevel3")> _
    Public Property DeviceLevel3() As EntityCollection(Of DeviceLevel3)
        Get
            ' Never returns Nothing; the manager supplies an empty collection when there are no
            ' children, so callers can add to it directly.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeviceLevel3)("SE0085VMSModel.FK_DeviceLevel3_DeviceLevel2", "DeviceLevel3")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeviceLevel3)("SE0085VMSModel.FK_DeviceLevel3_DeviceLevel2", "DeviceLevel3", value)
            End If
        End Set
    End Property

#End Region

End Class
