' Defines an Entity Framework entity for one assembly line: an integer key, two required strings,
' a nullable byte and a nullable flag, plus a link to one SEPlant and collections of OrderLine and
' ProductionCount rows. Every scalar setter follows the same order: partial Changing hook,
' ReportPropertyChanging, validated store, ReportPropertyChanged, partial Changed hook, so change
' tracking and any hook code see each edit in that order. The navigation properties keep no fields
' of their own and read and write through the RelationshipManager, using relationship and role
' names from the SECTModel namespace. CreateAssemblyLine fills only the three non-nullable
' scalars.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="AssemblyLine"), _
 Serializable(), _
 DataContractAttribute(IsReference:=True)> _
Partial Public Class AssemblyLine
    Inherits EntityObject

#Region " Factory Method "

    ''' <summary>
    ''' Create a new AssemblyLine object.
    ''' </summary>
    ''' <param name="assemLineId">Initial value of the AssemLineId property.</param>
    ''' <param name="assemLineAbbrv">Initial value of the AssemLineAbbrv property.</param>
    ''' <param name="assemLineName">Initial value of the AssemLineName property.</param>
    Public Shared Function CreateAssemblyLine(assemLineId As Integer, assemLineAbbrv As String, assemLineName As String) As AssemblyLine
        ' Values are assigned through the property setters rather than the fields, so they get the
        ' same validation and notifications as any later edit; passing Nothing for either string
        ' throws from SetValidValue.
        Dim newAssemblyLine As New AssemblyLine()
        ' With assemLineId 0 this assignment does nothing, because the field already defaults to 0
        ' and the key setter returns early on an equal value.
        newAssemblyLine.AssemLineId = assemLineId
        newAssemblyLine.AssemLineAbbrv = assemLineAbbrv
        newAssemblyLine.AssemLineName = assemLineName

        Return newAssemblyLine
    End Function

#End Region

#Region " Primitive Properties "

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter has this equality check, so setting 5 on an entity whose key is
            ' already 5 runs no hooks and raises no notifications.
            If Me._AssemLineId <> value Then
                Me.OnAssemLineIdChanging(value)
                Me.ReportPropertyChanging("AssemLineId")
                Me._AssemLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssemLineId")
                Me.OnAssemLineIdChanged()
            End If
        End Set
    End Property
    Private _AssemLineId As Integer
    Partial Private Sub OnAssemLineIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnAssemLineIdChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssemLineAbbrv() As String
        Get
            Return Me._AssemLineAbbrv
        End Get
        Set(ByVal value As String)
            ' With no equality check here, assigning the current string again still runs both
            ' hooks and both change notifications.
            Me.OnAssemLineAbbrvChanging(value)
            Me.ReportPropertyChanging("AssemLineAbbrv")
            ' The False argument makes SetValidValue reject Nothing with an exception before the
            ' field is written; an empty string is accepted.
            Me._AssemLineAbbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("AssemLineAbbrv")
            Me.OnAssemLineAbbrvChanged()
        End Set
    End Property
    Private _AssemLineAbbrv As String
    Partial Private Sub OnAssemLineAbbrvChanging(value As String)
    End Sub
    Partial Private Sub OnAssemLineAbbrvChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssemLineName() As String
        Get
            Return Me._AssemLineName
        End Get
        Set(ByVal value As String)
            Me.OnAssemLineNameChanging(value)
            Me.ReportPropertyChanging("AssemLineName")
            Me._AssemLineName = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("AssemLineName")
            Me.OnAssemLineNameChanged()
        End Set
    End Property
    Private _AssemLineName As String
    Partial Private Sub OnAssemLineNameChanging(value As String)
    End Sub
    Partial Private Sub OnAssemLineNameChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssemLineValue() As Nullable(Of Byte)
        Get
            Return Me._AssemLineValue
        End Get
        Set(ByVal value As Nullable(Of Byte))
            Me.OnAssemLineValueChanging(value)
            Me.ReportPropertyChanging("AssemLineValue")
            ' Nothing is allowed because the column is nullable; any other value is a Byte from 0
            ' to 255.
            Me._AssemLineValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineValue")
            Me.OnAssemLineValueChanged()
        End Set
    End Property
    Private _AssemLineValue As Nullable(Of Byte)
    Partial Private Sub OnAssemLineValueChanging(value As Nullable(Of Byte))
    End Sub
    Partial Private Sub OnAssemLineValueChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssemLineActive() As Nullable(Of Boolean)
        Get
            Return Me._AssemLineActive
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.OnAssemLineActiveChanging(value)
            Me.ReportPropertyChanging("AssemLineActive")
            ' Three states are possible: True, False, or Nothing.
            Me._AssemLineActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineActive")
            Me.OnAssemLineActiveChanged()
        End Set
    End Property
    Private _AssemLineActive As Nullable(Of Boolean)
    Partial Private Sub OnAssemLineActiveChanging(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssemLineActiveChanged()
    End Sub

#End Region

#Region " Navigation Properties "

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_AssemblyLines_SEPlants", "SEPlants")> _
    Public Property SEPlant() As SEPlant
        Get
            ' Returns Nothing when no plant is linked through this entity's relationship manager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_AssemblyLines_SEPlants", "SEPlants").Value
        End Get
        Set(ByVal value As SEPlant)
            ' Assigning Nothing removes the link; assigning a plant replaces any previous one for
            ' this relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_AssemblyLines_SEPlants", "SEPlants").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property SEPlantReference() As EntityReference(Of SEPlant)
        Get
            ' Returns the reference object itself, so callers can load or inspect the relationship
            ' without reading its Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_AssemblyLines_SEPlants", "SEPlants")
        End Get
        Set(ByVal value As EntityReference(Of SEPlant))
            ' A Nothing reference is ignored, leaving the current one in place; a non-Nothing
            ' reference is attached as this entity's end of the relationship.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SEPlant)("SECTModel.FK_AssemblyLines_SEPlants", "SEPlants", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLines_AssemblyLines", "OrderLines")> _
    Public Property OrderLines() As EntityCollection(Of OrderLine)
        Get
            ' The same collection instance stays tied to this entity, so additions and removals on
            ' it change the relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLine)("SECTModel.FK_OrderLines_AssemblyLines", "OrderLines")
        End Get
        Set(ByVal value As EntityCollection(Of OrderLine))
            ' As with SEPlantReference, Nothing is ignored rather than clearing the collection.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLine)("SECTModel.FK_OrderLines_AssemblyLines", "OrderLines", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), _
    SoapIgnoreAttribute(), _
    DataMemberAttribute(), _
    EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProductionCounts_AssemblyLines", "ProductionCount")> _
    Public Property ProductionCounts() As EntityCollection(Of ProductionCount)
        Get
            ' The role name here is the singular ProductionCount, matching the attribute above;
            ' both strings must match the model's relationship and role names, or the lookup fails
            ' at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductionCount)("SECTModel.FK_ProductionCounts_AssemblyLines", "ProductionCount")
        End Get
        Set(ByVal value As EntityCollection(Of ProductionCount))
            If Not value Is Nothing Then
                ' The relationship and role strings are repeated in the getter, the setter and the
                ' attribute, so a rename in the model must change all three together.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductionCount)("SECTModel.FK_ProductionCounts_AssemblyLines", "ProductionCount", value)
            End If
        End Set
    End Property

#End Region

End Class
