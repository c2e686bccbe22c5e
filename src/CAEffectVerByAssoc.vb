' Defines the entity that records one AssocId against at most one CAEffective, keyed on
' CAEffectVerByAssocId. It is joined to its parent only through the
' FK_CAEffectVerByAssocs_CAEffective association, whose other end is
' CAEffective.CAEffectVerByAssocs. Its members match CAEffectAssignedAssoc one for one, differing
' only in the key name and the association.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAEffectVerByAssoc")>  _
Public Class CAEffectVerByAssoc
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Private _CAEffectVerByAssocId As Integer
    
    Private _AssocId As Integer
    
    ''' <summary>
    ''' Example: CreateCAEffectVerByAssoc(5, 12) yields a detached entity with key 5, AssocId 12 and
    ''' no CAEffective.
    ''' </summary>
    Public Shared Function CreateCAEffectVerByAssoc(ByVal cAEffectVerByAssocId As Integer, ByVal assocId As Integer) As CAEffectVerByAssoc
        Dim verByAssoc As CAEffectVerByAssoc = New CAEffectVerByAssoc()
        verByAssoc.CAEffectVerByAssocId = cAEffectVerByAssocId
        verByAssoc.AssocId = assocId
        Return verByAssoc
    End Function
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property CAEffectVerByAssocId() As Integer
        Get
            Return Me._CAEffectVerByAssocId
        End Get
        Set
            ' Skips the notifications when the key is assigned its current value, such as the 0 a
            ' new instance starts with.
            If (Me._CAEffectVerByAssocId <> value) Then
                Me.ReportPropertyChanging("CAEffectVerByAssocId")
                Me._CAEffectVerByAssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectVerByAssocId")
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
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serializers out of the parent graph. DataMember
    ''' still includes the parent for DataContract serialization, where IsReference on both classes
    ''' lets the parent-child cycle be written once.
    ''' </summary>
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffectVerByAssocs_CAEffective", "CAEffective"),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property CAEffective() As Global.TELNOVIO.garraVex.CAEffective
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffective").Value
        End Get
        Set
            ' Assigning another CAEffective moves this row between parents. Both parents'
            ' CAEffectVerByAssocs collections follow through relationship fixup when the entities
            ' are tracked.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffective").Value = value
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property CAEffectiveReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.TELNOVIO.garraVex.CAEffective)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffective")
        End Get
        Set
            ' Only a non-Nothing reference is installed; Nothing leaves the RelationshipManager's
            ' current reference in place. Browsable(False) hides this member from property grids
            ' without affecting serialization.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.TELNOVIO.garraVex.CAEffective)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffective", value)
            End If
        End Set
    End Property
End Class
