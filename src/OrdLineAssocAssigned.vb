' Defines an Entity Framework entity for OrdLineAssocAssigned in SECTModel. It carries an integer
' key and three references: to an AssocAssignType, an Associate and an OrderLine. Apart from its
' key it has no scalar data, so its content lies entirely in the relationships held by the
' inherited RelationshipManager. Each reference appears twice, as the related object and as its
' EntityReference, and both use the same relationship and role strings.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects.DataClasses

''' <summary>
''' Entity Framework maps the class by the model name in this attribute. IsReference:=True keeps
''' object identity when the row is serialized together with the entities it links.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrdLineAssocAssigned")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class OrdLineAssocAssigned
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new OrdLineAssocAssigned object.
    ''' </summary>
    ''' <param name="assocAsgId">Initial value of the AssocAsgId property.</param>
    Public Shared Function CreateOrdLineAssocAssigned(ByVal assocAsgId As Global.System.Int32) As OrdLineAssocAssigned
        ' Sets only the key. All three references start empty and must be assigned before the row
        ' joins anything.
        Dim newOrdLineAssocAssigned As New OrdLineAssocAssigned()
        newOrdLineAssocAssigned.AssocAsgId = assocAsgId
        Return newOrdLineAssocAssigned
    End Function

    #End Region

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property AssocAsgId() As Global.System.Int32
        Get
            Return Me._AssocAsgId
        End Get
        Set(ByVal value As Global.System.Int32)
            ' For example, reassigning the current key, such as 12 over 12, raises nothing. A
            ' different value on a tracked entity is refused during ReportPropertyChanging.
            If (Me._AssocAsgId <> value) Then
                Me.ReportPropertyChanging("AssocAsgId")
                Me._AssocAsgId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocAsgId")
            End If
        End Set
    End Property
    Private _AssocAsgId As Global.System.Int32

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' The relationship name here is FK_OrdLineAssocAssigned_AssocAssign, which does not end in the
    ''' type name. The getter and setter strings below must keep exactly this spelling to resolve
    ''' it.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdLineAssocAssigned_AssocAssign", "AssocAssignType")>  _
    Public Property AssocAssignType() As AssocAssignType
        Get
            ' This is Nothing while no AssocAssignType is attached to the reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "AssocAssignType").Value
        End Get
        Set(ByVal value As AssocAssignType)
            ' Assigning replaces the current type, and Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "AssocAssignType").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssocAssignTypeReference() As EntityReference(Of AssocAssignType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "AssocAssignType")
        End Get
        Set(ByVal value As EntityReference(Of AssocAssignType))
            If (Not (value) Is Nothing) Then
                ' A null value is ignored. A non-null value installs a reference that was rebuilt
                ' during deserialization.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssocAssignType)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "AssocAssignType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdLineAssocAssigned_Associates", "Associate")>  _
    Public Property Associate() As Associate
        Get
            ' Returns the linked Associate, or Nothing while none is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrdLineAssocAssigned_Associates", "Associate").Value
        End Get
        Set(ByVal value As Associate)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrdLineAssocAssigned_Associates", "Associate").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssociateReference() As EntityReference(Of Associate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrdLineAssocAssigned_Associates", "Associate")
        End Get
        Set(ByVal value As EntityReference(Of Associate))
            If (Not (value) Is Nothing) Then
                ' As with the other references, Nothing is ignored and cannot clear the link here.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrdLineAssocAssigned_Associates", "Associate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This link to OrderLine uses FK_OrdLineAssocAssigned_OrderLines. That relationship is
    ''' separate from the one OrdFASExt uses to reach OrderLine, so the two are tracked
    ''' independently.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdLineAssocAssigned_OrderLines", "OrderLine")>  _
    Public Property OrderLine() As OrderLine
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrderLine").Value
        End Get
        Set(ByVal value As OrderLine)
            ' Assigning an OrderLine replaces any existing link, and the relationship manager
            ' updates the other end of FK_OrdLineAssocAssigned_OrderLines to match.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrderLine").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As EntityReference(Of OrderLine)
        Get
            ' The reference object lets callers check IsLoaded or call Load before reading
            ' OrderLine.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrderLine")
        End Get
        Set(ByVal value As EntityReference(Of OrderLine))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrderLine", value)
            End If
        End Set
    End Property

    #End Region

End Class
