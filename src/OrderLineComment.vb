' Defines an Entity Framework entity for the SECTModel OrderLineComment type. It has one Int32
' key, four nullable scalar columns, and four single-valued navigations: two to Associate, one to
' OrderFollowUpType and one to OrderLine. Each scalar setter runs ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so an attached ObjectContext sees
' both the old and the new value before SaveChanges. The navigation properties keep no fields of
' their own. They read and write through the RelationshipManager, keyed by the relationship name
' and role strings in their attributes, so those strings must match the model. Serializable and
' DataContract(IsReference) let instances be serialized with shared references preserved.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderLineComment"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class OrderLineComment
    Inherits EntityObject
    
    '''<summary>
    ''' Create a new OrderLineComment object.
    '''</summary>
    '''<param name="orderLineCmtId">Initial value of OrderLineCmtId.</param>
    Public Shared Function CreateOrderLineComment(ByVal orderLineCmtId As Global.System.Int32) As OrderLineComment
        ' Only the key is set here. The nullable scalars start as Nothing and all four navigations
        ' start empty, so a caller must assign the OrderLine and other links separately after
        ' creating the object.
        Dim newOrderLineComment As OrderLineComment = New OrderLineComment()
        newOrderLineComment.OrderLineCmtId = orderLineCmtId
        Return newOrderLineComment
    End Function
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCmtId() As Global.System.Int32
        Get
            Return Me._OrderLineCmtId
        End Get
        Set
            ' The equality guard makes reassigning the current key silent. Entity Framework
            ' rejects a real key change on an entity it is tracking, so a new key is best set
            ' while the object is still detached.
            If (Me._OrderLineCmtId <> value) Then
                ' The notification must come before the write, so that a tracking context can
                ' capture the original value it will compare against on save.
                Me.ReportPropertyChanging("OrderLineCmtId")
                ' For a non-nullable Int32, SetValidValue hands the value back unchanged. The call
                ' keeps the key setter in the same form as the other scalar setters.
                Me._OrderLineCmtId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineCmtId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. Only the setter above writes it, so every change passes through
    ''' the notifications.
    ''' </summary>
    Private _OrderLineCmtId As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCmt() As Global.System.String
        Get
            Return Me._OrderLineCmt
        End Get
        Set
            ' There is no equality check here. Writing the same text again still raises both
            ' notifications, so change listeners see an event for every assignment.
            Me.ReportPropertyChanging("OrderLineCmt")
            ' Passing true as isNullable lets Nothing be stored, matching IsNullable:=true in the
            ' attribute. With false, a null string would raise an exception.
            Me._OrderLineCmt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineCmt")
        End Set
    End Property
    Private _OrderLineCmt As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCmtUpdDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineCmtUpdDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCmtUpdDt")
            ' Nothing is a valid value and is saved as a database null. The setter performs no
            ' range check and does not compare this date with OrderLineCmtFwUpDt.
            Me._OrderLineCmtUpdDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCmtUpdDt")
        End Set
    End Property
    Private _OrderLineCmtUpdDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCmtFwUpFlag() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            ' Three states are possible: True, False and Nothing. VB treats a Nothing Boolean? in
            ' an If test as False, so code that must tell unset from False has to check HasValue
            ' first.
            Return Me._OrderLineCmtFwUpFlag
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCmtFwUpFlag")
            Me._OrderLineCmtFwUpFlag = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCmtFwUpFlag")
        End Set
    End Property
    Private _OrderLineCmtFwUpFlag As Global.System.Nullable(Of Global.System.Boolean)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCmtFwUpDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineCmtFwUpDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCmtFwUpDt")
            ' This date is stored independently of OrderLineCmtFwUpFlag. Nothing in this class
            ' sets or clears one when the other changes.
            Me._OrderLineCmtFwUpDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCmtFwUpDt")
        End Set
    End Property
    Private _OrderLineCmtFwUpDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderLineCmtFwUpAssocId", "Associate"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property AssociateFwUp() As Associate
        Get
            ' Follows the FK_OrderLineComment_OrderLineCmtFwUpAssocId link. The result is Nothing
            ' when that Associate is not in memory and the context does not load it on access.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "Associate").Value
        End Get
        Set
            ' Assigning an Associate links it through this relationship, and assigning Nothing
            ' removes the link. The context keeps the Associate end of the relationship
            ' consistent.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "Associate").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssociateFwUpReference() As EntityReference(Of Associate)
        Get
            ' Returns the EntityReference rather than the entity. Callers can then call Load, test
            ' IsLoaded or read EntityKey without materializing the Associate.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "Associate")
        End Get
        Set
            ' Nothing is ignored here instead of clearing the link. InitializeRelatedReference
            ' wires in a reference object that arrived through deserialization, which is why this
            ' property also carries DataMember.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "Associate", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderLineUpdAssocId", "Associate"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property AssociateUpd() As Associate
        Get
            ' Uses the same Associate type and role name as AssociateFwUp but a different
            ' relationship, so the two links are separate. Changing one leaves the other
            ' untouched.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "Associate").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "Associate").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssociateUpdReference() As EntityReference(Of Associate)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "Associate")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' As with AssociateFwUpReference, assigning Nothing leaves the existing reference
                ' in place, so this setter cannot clear the update link. Set AssociateUpd to
                ' Nothing for that.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "Associate", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderFollowUpTypeId", "OrderFollowUpType"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property OrderFollowUpType() As OrderFollowUpType
        Get
            ' Like the other navigations, this property is XmlIgnore and SoapIgnore. XML or SOAP
            ' serialization of a comment therefore omits the follow-up type, while DataContract
            ' serialization still includes it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderFollowUpType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderFollowUpType").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderFollowUpTypeReference() As EntityReference(Of OrderFollowUpType)
        Get
            ' Reading this reference does not fetch the OrderFollowUpType. Call Load on it, or
            ' check IsLoaded, before relying on the Value seen through OrderFollowUpType.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderFollowUpType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderFollowUpType", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderLines", "OrderLine"),  _
     SoapIgnoreAttribute()>  _
    Public Property OrderLine() As OrderLine
        Get
            ' Links the comment to its OrderLine through FK_OrderLineComment_OrderLines. With
            ' IsReference on the data contract, an OrderLine shared by several comments is
            ' serialized once and referenced from each.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLine").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLine").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As EntityReference(Of OrderLine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLine")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLine", value)
            End If
        End Set
    End Property
    
End Class
