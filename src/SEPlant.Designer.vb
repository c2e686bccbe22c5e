Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="SEPlant")>  _
Public Class SEPlant
    Inherits EntityObject
    Public Shared Function CreateSEPlant(ByVal sEPlantId As Integer, ByVal sEPlantDesin As String, ByVal sEPlantName As String, ByVal sEPlantCity As String, ByVal sEPlantState As String) As SEPlant
        Dim seMPlant As New SEPlant()
        seMPlant.SEPlantId = sEPlantId
        seMPlant.SEPlantDesin = sEPlantDesin
        seMPlant.SEPlantName = sEPlantName
        seMPlant.SEPlantCity = sEPlantCity
        seMPlant.SEPlantState = sEPlantState
        Return seMPlant
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantId() As Integer
        Get
            Return Me._SEPlantId
        End Get
        Set
            If (Me._SEPlantId <> value) Then
                Me.ReportPropertyChanging("SEPlantId")
                Me._SEPlantId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    Private _SEPlantId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantDesin() As String
        Get
            Return Me._SEPlantDesin
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantDesin")
            Me._SEPlantDesin = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("SEPlantDesin")
        End Set
    End Property
    Private _SEPlantDesin As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantName() As String
        Get
            Return Me._SEPlantName
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantName")
            Me._SEPlantName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("SEPlantName")
        End Set
    End Property
    Private _SEPlantName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantCity() As String
        Get
            Return Me._SEPlantCity
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantCity")
            Me._SEPlantCity = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("SEPlantCity")
        End Set
    End Property
    Private _SEPlantCity As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantState() As String
        Get
            Return Me._SEPlantState
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantState")
            Me._SEPlantState = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("SEPlantState")
        End Set
    End Property
    Private _SEPlantState As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SEPlantValue() As System.Nullable(Of Byte)
        Get
            Return Me._SEPlantValue
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantValue")
            Me._SEPlantValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SEPlantValue")
        End Set
    End Property
    Private _SEPlantValue As System.Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SEPlantActive() As System.Nullable(Of Boolean)
        Get
            Return Me._SEPlantActive
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantActive")
            Me._SEPlantActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SEPlantActive")
        End Set
    End Property
    Private _SEPlantActive As System.Nullable(Of Boolean)

    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_AssemblyLines_SEPlants", "AssemblyLines"),  _
     XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property AssemblyLines() As EntityCollection(Of AssemblyLine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AssemblyLine)("SECTModel.FK_AssemblyLines_SEPlants", "AssemblyLines")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AssemblyLine)("SECTModel.FK_AssemblyLines_SEPlants", "AssemblyLines", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel1_SEPlants", "DepartmentLevel1"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel1() As EntityCollection(Of DepartmentLevel1)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel1_SEPlants", "DepartmentLevel1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel1_SEPlants", "DepartmentLevel1", value)
            End If
        End Set
    End Property

End Class
