' Maps the SECTModel PartAttr1 entity for the Entity Framework: an integer key, a required
' description, a required 64-bit code, an optional active flag, and a reference to one PartType.
' Scalar setters notify the inherited change tracker before and after each write and route values
' through StructuralObject.SetValidValue. The PartType link is resolved on each access through the
' RelationshipManager, using the FK_PartAttr1_PartType association, whose other end is
' PartType.PartAttr1.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="PartAttr1"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class PartAttr1
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new PartAttr1 object.
    '''</summary>
    '''<param name="partAttr1Id">Initial value of PartAttr1Id.</param>
    '''<param name="partAttrDesc">Initial value of PartAttrDesc.</param>
    '''<param name="partAttrCode">Initial value of PartAttrCode.</param>
    Public Shared Function CreatePartAttr1(partAttr1Id As Int32, partAttrDesc As String, partAttrCode As Int64) As PartAttr1
        ' Sets all three non-nullable members; PartAttrActive and PartType stay unset. If
        ' partAttrDesc is Nothing, the PartAttrDesc setter throws, so creation fails instead of
        ' returning an object without its required description.
        Dim partAttr1 as PartAttr1 = New PartAttr1()
        partAttr1.PartAttr1Id = partAttr1Id
        partAttr1.PartAttrDesc = partAttrDesc
        partAttr1.PartAttrCode = partAttrCode
        Return partAttr1
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartAttr1Id() As  Int32
        Get
            Return Me._PartAttr1Id
        End Get
        Set
            ' Same key guard as the other entities: assigning the value already held raises
            ' nothing, so the tracker hears only about real key changes.
            If (Me._PartAttr1Id <> value) Then
                Me.ReportPropertyChanging("PartAttr1Id")
                Me._PartAttr1Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PartAttr1Id")
            End If
        End Set
    End Property
    Private _PartAttr1Id As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartAttrDesc() As  String
        Get
            Return Me._PartAttrDesc
        End Get
        Set
            Me.ReportPropertyChanging("PartAttrDesc")
            ' Passing false makes SetValidValue reject Nothing with a ConstraintException,
            ' enforcing IsNullable:=false; only Nothing is refused, any non-null string is stored.
            Me._PartAttrDesc = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PartAttrDesc")
        End Set
    End Property
    Private _PartAttrDesc As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartAttrCode() As  Int64
        Get
            Return Me._PartAttrCode
        End Get
        Set
            Me.ReportPropertyChanging("PartAttrCode")
            Me._PartAttrCode = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartAttrCode")
        End Set
    End Property
    Private _PartAttrCode As Int64
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartAttrActive() As  Global.System.Nullable(Of Boolean)
        Get
            Return Me._PartAttrActive
        End Get
        Set
            Me.ReportPropertyChanging("PartAttrActive")
            ' The flag has three states, True, False or no value, and a value of Nothing is stored
            ' as it is.
            Me._PartAttrActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartAttrActive")
        End Set
    End Property
    Private _PartAttrActive As Global.System.Nullable(Of Boolean)
    
    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_PartAttr1_PartType", "PartType"),  _
     DataMemberAttribute()>  _
    Public Property PartType() As  PartType
        Get
            ' Returns the related PartType, or Nothing when none is attached or loaded. Because
            ' both properties sit on FK_PartAttr1_PartType, setting it also puts this object in
            ' the target type's PartAttr1 collection.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_PartAttr1_PartType", "PartType").Value,PartType)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_PartAttr1_PartType", "PartType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PartTypeReference() As  EntityReference(Of PartType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_PartAttr1_PartType", "PartType")
        End Get
        Set
            ' Nothing is ignored, so this setter can never clear the reference object; to unlink,
            ' set PartType to Nothing instead.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PartType)("SECTModel.FK_PartAttr1_PartType", "PartType", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
