' Maps the SECTModel PartType entity for the Entity Framework: a key, a required description, a
' required 64-bit code, an optional active flag, and two collections of the PartAttr1 and
' TPickLoc1 rows linked to this type. Its scalar properties follow the same notify-then-validate
' pattern as PartAttr1. Both collections come from the RelationshipManager on each access rather
' than from fields. This type has no single-valued link, so it has no hidden Reference property
' and no BrowsableAttribute.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="PartType"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class PartType
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new PartType object.
    '''</summary>
    '''<param name="partTypeId">Initial value of PartTypeId.</param>
    '''<param name="partTypeDesc">Initial value of PartTypeDesc.</param>
    '''<param name="partTypeCode">Initial value of PartTypeCode.</param>
    Public Shared Function CreatePartType(partTypeId As Int32, partTypeDesc As String, partTypeCode As Int64) As PartType
        ' Requires a description and a code as well as the key. The assignments run in order, so
        ' CreatePartType(3, Nothing, 10) throws from the PartTypeDesc setter before PartTypeCode
        ' is ever assigned.
        Dim partType as PartType = New PartType()
        partType.PartTypeId = partTypeId
        partType.PartTypeDesc = partTypeDesc
        partType.PartTypeCode = partTypeCode
        Return partType
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartTypeId() As  Int32
        Get
            Return Me._PartTypeId
        End Get
        Set
            ' Guarded like every key setter here: the same value triggers no change notifications.
            If (Me._PartTypeId <> value) Then
                Me.ReportPropertyChanging("PartTypeId")
                Me._PartTypeId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PartTypeId")
            End If
        End Set
    End Property
    Private _PartTypeId As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartTypeDesc() As  String
        Get
            Return Me._PartTypeDesc
        End Get
        Set
            Me.ReportPropertyChanging("PartTypeDesc")
            ' Passing false turns a Nothing description into a ConstraintException, matching the
            ' non-nullable attribute; the change has already been announced by
            ' ReportPropertyChanging when that happens.
            Me._PartTypeDesc = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PartTypeDesc")
        End Set
    End Property
    Private _PartTypeDesc As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartTypeCode() As  Int64
        Get
            Return Me._PartTypeCode
        End Get
        Set
            Me.ReportPropertyChanging("PartTypeCode")
            Me._PartTypeCode = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartTypeCode")
        End Set
    End Property
    Private _PartTypeCode As Int64
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartTypeActive() As  Global.System.Nullable(Of Boolean)
        Get
            Return Me._PartTypeActive
        End Get
        Set
            Me.ReportPropertyChanging("PartTypeActive")
            Me._PartTypeActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartTypeActive")
        End Set
    End Property
    Private _PartTypeActive As Global.System.Nullable(Of Boolean)
    
    #End Region

    #Region "Navigation Properties"
    
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_PartAttr1_PartType", "PartAttr1"),  _
     XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property PartAttr1() As  EntityCollection(Of PartAttr1)
        Get
            ' The many side of FK_PartAttr1_PartType: each PartAttr1 whose PartType is this object
            ' appears here once the tracker relates them, and adding an item here sets that item's
            ' PartType. Each get asks the manager again, so this class caches nothing.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PartAttr1)("SECTModel.FK_PartAttr1_PartType", "PartAttr1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PartAttr1)("SECTModel.FK_PartAttr1_PartType", "PartAttr1", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_PartType", "TPickLoc1"),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property TPickLoc1() As  EntityCollection(Of TPickLoc1)
        Get
            ' Same pattern for FK_TPickLoc1_PartType. Because of the setter's null check, the
            ' collection can be replaced by initialization but never set to Nothing.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_PartType", "TPickLoc1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_PartType", "TPickLoc1", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
