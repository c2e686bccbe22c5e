' Defines five Entity Framework entity classes that form a chain of reason levels. ReasonLevel3
' through ReasonLevel6 each own an EntityCollection of the next level down. ReasonLevel4 through
' ReasonLevel7 each hold an EntityReference to the level above, and ReasonLevel3 points up to
' ReasonLevel2. Scalar setters wrap their field writes in ReportPropertyChanging and
' ReportPropertyChanged, so the ObjectContext change tracker and PropertyChanged listeners see
' each edit. Navigation properties keep no fields; they fetch both ends of a link from the
' RelationshipManager by relationship name and role string, so setting one end shows up on the
' other. Each class has a shared Create function that fills the four non-nullable scalars on a
' new, detached instance.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


''' <summary>
''' Sits under a ReasonLevel2 and owns ReasonLevel4 rows. IsReference:=true makes the
''' DataContractSerializer write object identities, so the cycle between a parent and its children
''' serializes without endless recursion.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel3")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ReasonLevel3
    Inherits EntityObject
    
    #Region "Primitive Properties"

    ''' <summary>
    ''' Non-nullable entity key. A context identifies a tracked ReasonLevel3 by this value, so two
    ''' instances with the same id cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL3Id() As Integer
        Get
            Return _ReasonL3Id
        End Get
        Set
            ' The equality guard makes reassigning the current key a no-op with no notifications.
            ' Only a real change reaches ReportPropertyChanging, which is where the change tracker
            ' refuses key edits on an entity it already tracks and that is not newly added.
            If (_ReasonL3Id <> value) Then
                ReportPropertyChanging("ReasonL3Id")
                ' The Integer overload of SetValidValue passes the value through unchanged, so no
                ' range check happens on the key.
                _ReasonL3Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ReasonL3Id")
            End If
        End Set
    End Property
    Private _ReasonL3Id As Integer

    ''' <summary>
    ''' Required text column. With no equality check in the setter, assigning the same string still
    ''' raises both notifications, which marks an attached, unchanged entity as modified.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL3Abbrv() As String
        Get
            Return _ReasonL3Abbrv
        End Get
        Set
            ReportPropertyChanging("ReasonL3Abbrv")
            ' Passing False as isNullable makes SetValidValue throw a ConstraintException for
            ' Nothing. ReportPropertyChanging has already run by then, but the field keeps its old
            ' value and ReportPropertyChanged is never reached.
            _ReasonL3Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL3Abbrv")
        End Set
    End Property
    Private _ReasonL3Abbrv As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL3Name() As String
        Get
            Return _ReasonL3Name
        End Get
        Set
            ReportPropertyChanging("ReasonL3Name")
            ' Same null rule as the abbreviation: Nothing is rejected here, so a caller must
            ' supply text for the name.
            _ReasonL3Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL3Name")
        End Set
    End Property
    Private _ReasonL3Name As String

    ''' <summary>
    ''' Stored as a Byte, so it holds 0 to 255. A wider number outside that range fails in the
    ''' caller's conversion, before this setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL3Value() As Byte
        Get
            Return _ReasonL3Value
        End Get
        Set
            ReportPropertyChanging("ReasonL3Value")
            _ReasonL3Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL3Value")
        End Set
    End Property
    Private _ReasonL3Value As Byte

    ''' <summary>
    ''' The only scalar the model lets be null. It is left out of CreateReasonLevel3, so a new
    ''' instance starts with Nothing here rather than True or False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL3Active() As Nullable(Of Boolean)
        Get
            Return _ReasonL3Active
        End Get
        Set
            ReportPropertyChanging("ReasonL3Active")
            _ReasonL3Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL3Active")
        End Set
    End Property
    Private _ReasonL3Active As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers off this parent link. DataMember
    ''' still includes it in data-contract serialization, where IsReference handles the cycle.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel3_ReasonLevel2", "ReasonLevel2")>  _
    Public Property ReasonLevel2() As ReasonLevel2
        Get
            ' Returns whatever the EntityReference currently holds. This is Nothing when no
            ' ReasonLevel2 has been attached or loaded for this row, so ReasonLevel2Reference.Load
            ' may be needed first.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel2").Value
        End Get
        Set
            ' Assigning Nothing here removes the link to the current parent instead of being
            ' ignored, unlike the Reference setter below.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel2").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, which offers Load, IsLoaded and EntityKey for the
    ''' parent. Browsable(false) hides it from designers and property grids.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ReasonLevel2Reference() As EntityReference(Of ReasonLevel2)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel2")
        End Get
        Set
            ' Nothing is ignored and the existing reference stays. A non-null EntityReference is
            ' bound to this entity under FK_ReasonLevel3_ReasonLevel2, which is how a reference
            ' set by a deserializer gets attached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel2", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Child collection. The relationship name and the ReasonLevel4 role must match the strings
    ''' ReasonLevel4.ReasonLevel3 uses, because both ends are found by these names at runtime.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel4_ReasonLevel3", "ReasonLevel4")>  _
    Public Property ReasonLevel4() As EntityCollection(Of ReasonLevel4)
        Get
            ' Returns the live EntityCollection. Adding a ReasonLevel4 to it sets that child's
            ' ReasonLevel3 end, and the collection is empty until rows are added or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel4")
        End Get
        Set
            ' As with the reference setter, Nothing leaves the current collection untouched.
            ' InitializeRelatedCollection attaches a supplied collection, which is what happens
            ' when the data-contract deserializer sets this member.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel4", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new ReasonLevel3 object.
    '''</summary>
    '''<param name="reasonL3Id">Initial value of the ReasonL3Id property.</param>
    '''<param name="reasonL3Abbrv">Initial value of the ReasonL3Abbrv property.</param>
    '''<param name="reasonL3Name">Initial value of the ReasonL3Name property.</param>
    '''<param name="reasonL3Value">Initial value of the ReasonL3Value property.</param>
    Public Shared Function CreateReasonLevel3(reasonL3Id As Integer, reasonL3Abbrv As String, reasonL3Name As String, reasonL3Value As Byte) As ReasonLevel3
        ' The instance starts detached, so the setters below notify no change tracker. For
        ' example, CreateReasonLevel3(12, "AB", "Some name", 3) yields ReasonL3Id 12 and
        ' ReasonL3Value 3, with ReasonL3Active still Nothing.
        Dim newReasonLevel3 As New ReasonLevel3()
        ' Integer fields default to 0, so passing 0 skips the guarded body and leaves the key at
        ' 0, which gives the same result.
        newReasonLevel3.ReasonL3Id = reasonL3Id
        ' Nothing for either string makes this call throw, so no half-filled entity is returned.
        newReasonLevel3.ReasonL3Abbrv = reasonL3Abbrv
        newReasonLevel3.ReasonL3Name = reasonL3Name
        newReasonLevel3.ReasonL3Value = reasonL3Value
        Return newReasonLevel3
    End Function

    #End Region

End Class

''' <summary>
''' Second link in the chain. Each ReasonLevel4 points up to one ReasonLevel3 through
''' FK_ReasonLevel4_ReasonLevel3 and owns ReasonLevel5 rows through FK_ReasonLevel5_ReasonLevel4.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel4")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ReasonLevel4
    Inherits EntityObject
    
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL4Id() As Integer
        Get
            Return _ReasonL4Id
        End Get
        Set
            ' If ReasonL4Id is 7 and 7 is assigned, nothing happens. Assigning 8 first raises
            ' ReportPropertyChanging("ReasonL4Id"), then writes the field, then raises
            ' ReportPropertyChanged.
            If (_ReasonL4Id <> value) Then
                ReportPropertyChanging("ReasonL4Id")
                _ReasonL4Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ReasonL4Id")
            End If
        End Set
    End Property
    Private _ReasonL4Id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL4Abbrv() As String
        Get
            Return _ReasonL4Abbrv
        End Get
        Set
            ReportPropertyChanging("ReasonL4Abbrv")
            ' The name passed to both Report calls must equal the model's property name, because
            ' the change tracker looks the member up by that string.
            _ReasonL4Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL4Abbrv")
        End Set
    End Property
    Private _ReasonL4Abbrv As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL4Name() As String
        Get
            Return _ReasonL4Name
        End Get
        Set
            ReportPropertyChanging("ReasonL4Name")
            _ReasonL4Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL4Name")
        End Set
    End Property
    Private _ReasonL4Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL4Value() As Byte
        Get
            Return _ReasonL4Value
        End Get
        Set
            ReportPropertyChanging("ReasonL4Value")
            _ReasonL4Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL4Value")
        End Set
    End Property
    Private _ReasonL4Value As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL4Active() As Nullable(Of Boolean)
        Get
            Return _ReasonL4Active
        End Get
        Set
            ' Nothing is a legal value here, unlike the string properties, so SetValidValue for
            ' Nullable(Of Boolean) just returns what it is given.
            ReportPropertyChanging("ReasonL4Active")
            _ReasonL4Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL4Active")
        End Set
    End Property
    Private _ReasonL4Active As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel4_ReasonLevel3", "ReasonLevel3")>  _
    Public Property ReasonLevel3() As ReasonLevel3
        Get
            ' Reads the same relationship that ReasonLevel3.ReasonLevel4 exposes from the parent
            ' side, so the two views stay in step.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel3").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel3").Value = value
        End Set
    End Property

    ''' <summary>
    ''' ReasonLevel3Reference.EntityKey can read or set the parent's key without loading the
    ''' ReasonLevel3 object.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ReasonLevel3Reference() As EntityReference(Of ReasonLevel3)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel3")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel4_ReasonLevel3", "ReasonLevel3", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel5_ReasonLevel4", "ReasonLevel5")>  _
    Public Property ReasonLevel5() As EntityCollection(Of ReasonLevel5)
        Get
            ' Holds the ReasonLevel5 rows whose ReasonLevel4 end is this entity. Removing a child
            ' from it clears that child's parent reference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel5")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel5", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new ReasonLevel4 object.
    '''</summary>
    '''<param name="reasonL4Id">Initial value of the ReasonL4Id property.</param>
    '''<param name="reasonL4Abbrv">Initial value of the ReasonL4Abbrv property.</param>
    '''<param name="reasonL4Name">Initial value of the ReasonL4Name property.</param>
    '''<param name="reasonL4Value">Initial value of the ReasonL4Value property.</param>
    Public Shared Function CreateReasonLevel4(reasonL4Id As Integer, reasonL4Abbrv As String, reasonL4Name As String, reasonL4Value As Byte) As ReasonLevel4
        ' Fills the key first, then the two required strings, then the byte. The parent is not
        ' set, so callers link it afterwards through ReasonLevel3 or ReasonLevel3Reference.
        Dim newReasonLevel4 As New ReasonLevel4()
        newReasonLevel4.ReasonL4Id = reasonL4Id
        newReasonLevel4.ReasonL4Abbrv = reasonL4Abbrv
        newReasonLevel4.ReasonL4Name = reasonL4Name
        newReasonLevel4.ReasonL4Value = reasonL4Value
        Return newReasonLevel4
    End Function

    #End Region

End Class

''' <summary>
''' Middle link. Its parent end is ReasonLevel4 and its child end is ReasonLevel6, so a ReasonLevel5
''' is reached from a ReasonLevel3 only through a ReasonLevel4.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel5")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ReasonLevel5
    Inherits EntityObject
    
    #Region "Primitive Properties"

    ''' <summary>
    ''' Keys are scoped to their entity type, so a ReasonLevel5 and a ReasonLevel4 may share the
    ''' same integer id in one context without clashing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL5Id() As Integer
        Get
            Return _ReasonL5Id
        End Get
        Set
            If (_ReasonL5Id <> value) Then
                ReportPropertyChanging("ReasonL5Id")
                _ReasonL5Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ReasonL5Id")
            End If
        End Set
    End Property
    Private _ReasonL5Id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL5Abbrv() As String
        Get
            Return _ReasonL5Abbrv
        End Get
        Set
            ReportPropertyChanging("ReasonL5Abbrv")
            _ReasonL5Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL5Abbrv")
        End Set
    End Property
    Private _ReasonL5Abbrv As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL5Name() As String
        Get
            Return _ReasonL5Name
        End Get
        Set
            ReportPropertyChanging("ReasonL5Name")
            _ReasonL5Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL5Name")
        End Set
    End Property
    Private _ReasonL5Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL5Value() As Byte
        Get
            Return _ReasonL5Value
        End Get
        Set
            ReportPropertyChanging("ReasonL5Value")
            _ReasonL5Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL5Value")
        End Set
    End Property
    Private _ReasonL5Value As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL5Active() As Nullable(Of Boolean)
        Get
            Return _ReasonL5Active
        End Get
        Set
            ReportPropertyChanging("ReasonL5Active")
            _ReasonL5Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL5Active")
        End Set
    End Property
    Private _ReasonL5Active As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel5_ReasonLevel4", "ReasonLevel4")>  _
    Public Property ReasonLevel4() As ReasonLevel4
        Get
            ' The relationship string is namespace-qualified as
            ' SE0085WOModel.FK_ReasonLevel5_ReasonLevel4, while the attribute above gives the
            ' namespace and name separately. Both must name the same association.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel4").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel4").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ReasonLevel4Reference() As EntityReference(Of ReasonLevel4)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel4")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel4)("SE0085WOModel.FK_ReasonLevel5_ReasonLevel4", "ReasonLevel4", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel6_ReasonLevel5", "ReasonLevel6")>  _
    Public Property ReasonLevel6() As EntityCollection(Of ReasonLevel6)
        Get
            ' Adding a ReasonLevel6 here is the same link as setting that child's ReasonLevel5
            ' property to this entity; either side can be used.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel6")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel6", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new ReasonLevel5 object.
    '''</summary>
    '''<param name="reasonL5Id">Initial value of the ReasonL5Id property.</param>
    '''<param name="reasonL5Abbrv">Initial value of the ReasonL5Abbrv property.</param>
    '''<param name="reasonL5Name">Initial value of the ReasonL5Name property.</param>
    '''<param name="reasonL5Value">Initial value of the ReasonL5Value property.</param>
    Public Shared Function CreateReasonLevel5(reasonL5Id As Integer, reasonL5Abbrv As String, reasonL5Name As String, reasonL5Value As Byte) As ReasonLevel5
        ' Active is not a parameter, so ReasonL5Active must be set separately on a new
        ' ReasonLevel5 if True or False is wanted.
        Dim newReasonLevel5 As New ReasonLevel5()
        newReasonLevel5.ReasonL5Id = reasonL5Id
        newReasonLevel5.ReasonL5Abbrv = reasonL5Abbrv
        newReasonLevel5.ReasonL5Name = reasonL5Name
        newReasonLevel5.ReasonL5Value = reasonL5Value
        Return newReasonLevel5
    End Function

    #End Region

End Class

''' <summary>
''' Next-to-last level. It links up to one ReasonLevel5 and down to a collection of ReasonLevel7,
''' the deepest level.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel6")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ReasonLevel6
    Inherits EntityObject
    
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL6Id() As Integer
        Get
            Return _ReasonL6Id
        End Get
        Set
            If (_ReasonL6Id <> value) Then
                ReportPropertyChanging("ReasonL6Id")
                _ReasonL6Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ReasonL6Id")
            End If
        End Set
    End Property
    Private _ReasonL6Id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL6Abbrv() As String
        Get
            Return _ReasonL6Abbrv
        End Get
        Set
            ReportPropertyChanging("ReasonL6Abbrv")
            _ReasonL6Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL6Abbrv")
        End Set
    End Property
    Private _ReasonL6Abbrv As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL6Name() As String
        Get
            Return _ReasonL6Name
        End Get
        Set
            ReportPropertyChanging("ReasonL6Name")
            _ReasonL6Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL6Name")
        End Set
    End Property
    Private _ReasonL6Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL6Value() As Byte
        Get
            Return _ReasonL6Value
        End Get
        Set
            ReportPropertyChanging("ReasonL6Value")
            _ReasonL6Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL6Value")
        End Set
    End Property
    Private _ReasonL6Value As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL6Active() As Nullable(Of Boolean)
        Get
            Return _ReasonL6Active
        End Get
        Set
            ReportPropertyChanging("ReasonL6Active")
            _ReasonL6Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL6Active")
        End Set
    End Property
    Private _ReasonL6Active As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel6_ReasonLevel5", "ReasonLevel5")>  _
    Public Property ReasonLevel5() As ReasonLevel5
        Get
            ' Returns Nothing for a new ReasonLevel6 until a parent is assigned, since the create
            ' function never sets one.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel5").Value
        End Get
        Set
            ' Assigning a ReasonLevel5 tracked by a different context than this entity fails,
            ' because one relationship cannot span two contexts.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel5").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ReasonLevel5Reference() As EntityReference(Of ReasonLevel5)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel5")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel5)("SE0085WOModel.FK_ReasonLevel6_ReasonLevel5", "ReasonLevel5", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel7_ReasonLevel6", "ReasonLevel7")>  _
    Public Property ReasonLevel7() As EntityCollection(Of ReasonLevel7)
        Get
            ' Setting a ReasonLevel7's ReasonLevel6 property to this entity adds that child here
            ' as well.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel7)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel7")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel7)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel7", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new ReasonLevel6 object.
    '''</summary>
    '''<param name="reasonL6Id">Initial value of the ReasonL6Id property.</param>
    '''<param name="reasonL6Abbrv">Initial value of the ReasonL6Abbrv property.</param>
    '''<param name="reasonL6Name">Initial value of the ReasonL6Name property.</param>
    '''<param name="reasonL6Value">Initial value of the ReasonL6Value property.</param>
    Public Shared Function CreateReasonLevel6(reasonL6Id As Integer, reasonL6Abbrv As String, reasonL6Name As String, reasonL6Value As Byte) As ReasonLevel6
        ' For example, CreateReasonLevel6(40, "X", "Some name", 255) stores 255, the largest value
        ' a Byte allows.
        Dim newReasonLevel6 As New ReasonLevel6()
        newReasonLevel6.ReasonL6Id = reasonL6Id
        newReasonLevel6.ReasonL6Abbrv = reasonL6Abbrv
        newReasonLevel6.ReasonL6Name = reasonL6Name
        newReasonLevel6.ReasonL6Value = reasonL6Value
        Return newReasonLevel6
    End Function

    #End Region

End Class

''' <summary>
''' Deepest level. It has a parent reference to ReasonLevel6 but no child collection, so nothing
''' links below it.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel7")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ReasonLevel7
    Inherits EntityObject
    
    #Region "Primitive Properties"

    ''' <summary>
    ''' Uniqueness of this key is only enforced for entities attached to the same context; detached
    ''' instances may repeat an id.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL7Id() As Integer
        Get
            Return _ReasonL7Id
        End Get
        Set
            If (_ReasonL7Id <> value) Then
                ReportPropertyChanging("ReasonL7Id")
                _ReasonL7Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ReasonL7Id")
            End If
        End Set
    End Property
    Private _ReasonL7Id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL7Abbrv() As String
        Get
            Return _ReasonL7Abbrv
        End Get
        Set
            ReportPropertyChanging("ReasonL7Abbrv")
            _ReasonL7Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL7Abbrv")
        End Set
    End Property
    Private _ReasonL7Abbrv As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL7Name() As String
        Get
            Return _ReasonL7Name
        End Get
        Set
            ReportPropertyChanging("ReasonL7Name")
            _ReasonL7Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ReasonL7Name")
        End Set
    End Property
    Private _ReasonL7Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL7Value() As Byte
        Get
            Return _ReasonL7Value
        End Get
        Set
            ReportPropertyChanging("ReasonL7Value")
            _ReasonL7Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL7Value")
        End Set
    End Property
    Private _ReasonL7Value As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReasonL7Active() As Nullable(Of Boolean)
        Get
            Return _ReasonL7Active
        End Get
        Set
            ReportPropertyChanging("ReasonL7Active")
            _ReasonL7Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReasonL7Active")
        End Set
    End Property
    Private _ReasonL7Active As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel7_ReasonLevel6", "ReasonLevel6")>  _
    Public Property ReasonLevel6() As ReasonLevel6
        Get
            ' As the only navigation property, this is how a ReasonLevel7 reaches higher levels by
            ' chaining, for example item.ReasonLevel6.ReasonLevel5. Each step is Nothing if that
            ' parent is not loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel6").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel6").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ReasonLevel6Reference() As EntityReference(Of ReasonLevel6)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel6")
        End Get
        Set
            ' A null assignment is skipped, so it cannot be used to detach the parent; assign
            ' Nothing to ReasonLevel6 for that.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel6)("SE0085WOModel.FK_ReasonLevel7_ReasonLevel6", "ReasonLevel6", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new ReasonLevel7 object.
    '''</summary>
    '''<param name="reasonL7Id">Initial value of the ReasonL7Id property.</param>
    '''<param name="reasonL7Abbrv">Initial value of the ReasonL7Abbrv property.</param>
    '''<param name="reasonL7Name">Initial value of the ReasonL7Name property.</param>
    '''<param name="reasonL7Value">Initial value of the ReasonL7Value property.</param>
    Public Shared Function CreateReasonLevel7(reasonL7Id As Integer, reasonL7Abbrv As String, reasonL7Name As String, reasonL7Value As Byte) As ReasonLevel7
        ' Same order as the other create functions. Because the string setters throw on Nothing, a
        ' failure here leaves the partly built object unreachable by the caller.
        Dim newReasonLevel7 As New ReasonLevel7()
        newReasonLevel7.ReasonL7Id = reasonL7Id
        newReasonLevel7.ReasonL7Abbrv = reasonL7Abbrv
        newReasonLevel7.ReasonL7Name = reasonL7Name
        newReasonLevel7.ReasonL7Value = reasonL7Value
        Return newReasonLevel7
    End Function

    #End Region

End Class
