' Defines the entity that ties one AssocId to at most one CAEffective through the
' FK_CAEffectAssignedAssocs_CAEffective association, keyed on CAEffectAssignedAssocId. Scalar
' writes follow the EntityObject notify-validate-notify pattern. The relationship is read and
' written through the RelationshipManager, where the CAEffective property and CAEffectiveReference
' share one EntityReference. CAEffective.CAEffectAssignedAssocs is the other end of that
' association.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAEffectAssignedAssoc")>  _
Public Class CAEffectAssignedAssoc
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Private _CAEffectAssignedAssocId As Integer
    
    Private _AssocId As Integer
    
    ''' <summary>
    ''' Sets only the key and the required AssocId, leaving the CAEffective link empty. There is no
    ''' CAEffectId scalar on this type, so the link can be set only through CAEffective or
    ''' CAEffectiveReference.
    ''' </summary>
    Public Shared Function CreateCAEffectAssignedAssoc(ByVal cAEffectAssignedAssocId As Integer, ByVal assocId As Integer) As CAEffectAssignedAssoc
        Dim assignedAssoc As CAEffectAssignedAssoc = New CAEffectAssignedAssoc()
        assignedAssoc.CAEffectAssignedAssocId = cAEffectAssignedAssocId
        assignedAssoc.AssocId = assocId
        Return assignedAssoc
    End Function
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property CAEffectAssignedAssocId() As Integer
        Get
            Return Me._CAEffectAssignedAssocId
        End Get
        Set
            If (Me._CAEffectAssignedAssocId <> value) Then
                Me.ReportPropertyChanging("CAEffectAssignedAssocId")
                Me._CAEffectAssignedAssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectAssignedAssocId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            ' AssocId is not a key, so there is no early return, and every assignment raises both
            ' notifications.
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffectAssignedAssocs_CAEffective", "CAEffective")>  _
    Public Property CAEffective() As Global.TELNOVIO.garraVex.CAEffective
        Get
            ' Returns Nothing until the related CAEffective is attached or loaded, for example
            ' through CAEffectiveReference.Load on a tracked entity.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffective").Value
        End Get
        Set
            ' Setting Value lets the relationship fixup add this row to the new parent's
            ' CAEffectAssignedAssocs and remove it from the old one's when tracked. Assigning
            ' Nothing severs the link.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffective").Value = value
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property CAEffectiveReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.TELNOVIO.garraVex.CAEffective)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffective")
        End Get
        Set
            ' A Nothing assignment is ignored and the current reference stays. A non-Nothing one
            ' is handed to InitializeRelatedReference to become this entity's reference for the
            ' association.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffective", value)
            End If
        End Set
    End Property
End Class
