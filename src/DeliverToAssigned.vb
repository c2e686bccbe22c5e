' Maps one row of the DeliverToAssigned entity set as an Entity Framework object. The row holds a
' key, an association id and a single link to a WOHeader. Each scalar setter reports the change to
' the base EntityObject before and after storing the value, so a context tracking the object
' records the edit. WOHeader and WOHeaderReference resolve the same relationship through the
' relationship manager, by the same relationship name and target role, so either one reads or
' replaces the same link.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="DeliverToAssigned"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class DeliverToAssigned
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new DeliverToAssigned object.
    '''</summary>
    '''<param name="assocAsgId">Initial value of the AssocAsgId property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateDeliverToAssigned(ByVal assocAsgId As Integer, ByVal assocId As Integer) As DeliverToAssigned
        ' Values go through the property setters and so pass SetValidValue. For example,
        ' CreateDeliverToAssigned(7, 42) yields AssocAsgId 7, AssocId 42 and no WOHeader until one
        ' is assigned.
        Dim deliverToAssigned As New DeliverToAssigned()
        deliverToAssigned.AssocAsgId = assocAsgId
        deliverToAssigned.AssocId = assocId
        Return deliverToAssigned
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocAsgId() As Integer
        Get
            Return Me._AssocAsgId
        End Get
        Set(ByVal value As Integer)
            ' Key setter: assigning the value already held, say 5 over 5, skips both notifications
            ' and the store, so only a real key change is reported.
            If (Me._AssocAsgId <> value) Then
                Me.ReportPropertyChanging("AssocAsgId")
                Me._AssocAsgId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocAsgId")
            End If
        End Set
    End Property
    Private _AssocAsgId As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set(ByVal value As Integer)
            ' Unlike the key setter, this one reports a change on every assignment, even when the
            ' new value equals the old one.
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    Private _AssocId As Integer

#End Region
#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_DeliverToAssigned_WOHeader", "WOHeader")>  _
    Public Property WOHeader() As WOHeader
        Get
            ' Reads Value on the single-ended reference, which is Nothing when no WOHeader is
            ' linked or the reference is not loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "WOHeader").Value
        End Get
        Set(ByVal value As WOHeader)
            ' Assigning Nothing here removes the link. The relationship name and role strings must
            ' match the getter and WOHeaderReference exactly.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "WOHeader").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property WOHeaderReference() As EntityReference(Of WOHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "WOHeader")
        End Get
        Set(ByVal value As EntityReference(Of WOHeader))
            ' Nothing is ignored, so the existing reference stays in place instead of being
            ' cleared.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of WOHeader)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "WOHeader", value)
            End If
        End Set
    End Property

#End Region

End Class
