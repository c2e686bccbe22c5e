' Maps the SE0085VMSModel entity DispCorrAssoc, which is identified by DispCorrAssocId alone. It
' holds a required AssocId, an optional integer DispCorrReworkMin, and a single-valued link to
' ProductNonConformance over FK_DispCorrAssoc_ProductNonConformance. Scalar setters notify the
' change tracker around each field write. Both navigation properties go through the same
' RelationshipManager related end, so setting one is seen through the other.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DispCorrAssoc")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class DispCorrAssoc
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new DispCorrAssoc object.
    ''' </summary>
    ''' <param name="dispCorrAssocId">Initial value of the DispCorrAssocId property.</param>
    ''' <param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateDispCorrAssoc(dispCorrAssocId As Integer, assocId As Integer) As DispCorrAssoc
        ' On a new object both Integer fields start at 0. With dispCorrAssocId 5, the key guard
        ' passes and stores 5. AssocId reports a change even when assocId is 0, because its setter
        ' has no guard. DispCorrReworkMin is not set and stays Nothing.
        Dim newDispCorrAssoc As New DispCorrAssoc
        newDispCorrAssoc.DispCorrAssocId = dispCorrAssocId
        newDispCorrAssoc.AssocId = assocId
        Return newDispCorrAssoc
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property DispCorrAssocId() As Integer
        Get
            Return Me._DispCorrAssocId
        End Get
        Set(ByVal value As Integer)
            ' Only the key member compares before notifying, so reassigning the current key never
            ' reaches ReportPropertyChanging, where a key change on a tracked entity is refused.
            If (Me._DispCorrAssocId <> value) Then
                ReportPropertyChanging("DispCorrAssocId")
                Me._DispCorrAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DispCorrAssocId")
            End If
        End Set
    End Property
    Private _DispCorrAssocId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set(ByVal value As Integer)
            ' No guard here: the same value assigned twice still raises both notifications.
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    Private _AssocId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DispCorrReworkMin() As Nullable(Of Integer)
        Get
            Return Me._DispCorrReworkMin
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("DispCorrReworkMin")
            ' Nothing is kept as Nothing, distinct from 0; there is no range check, so negative
            ' numbers are stored too.
            Me._DispCorrReworkMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispCorrReworkMin")
        End Set
    End Property
    Private _DispCorrReworkMin As Nullable(Of Integer)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DispCorrAssoc_ProductNonConformance", "ProductNonConformance")>
    Public Property ProductNonConformance() As ProductNonConformance
        Get
            ' XmlIgnore and SoapIgnore keep this entity-typed link out of XML and SOAP
            ' serialization. DataMember keeps it in data-contract serialization, where IsReference
            ' on the class lets shared or cyclic object graphs round-trip.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "ProductNonConformance").Value
        End Get
        Set(ByVal value As ProductNonConformance)
            ' Assigning Nothing removes the link; assigning an entity replaces whatever the
            ' reference held.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "ProductNonConformance").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProductNonConformanceReference() As EntityReference(Of ProductNonConformance)
        Get
            ' Uses exactly the same relationship and role strings as the property above; if they
            ' differed, the two properties would address different related ends.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "ProductNonConformance")
        End Get
        Set(ByVal value As EntityReference(Of ProductNonConformance))
            ' Only a non-null reference is passed on; Nothing leaves the current reference
            ' unchanged.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "ProductNonConformance", value)
            End If
        End Set
    End Property

#End Region

End Class
