Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="AssyPart"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class AssyPart
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new AssyPart object.
    '''</summary>
    '''<param name="assyPartId">Initial value of the AssyPartId property.</param>
    '''<param name="assyPartNum">Initial value of the AssyPartNum property.</param>
    '''<param name="buyMake">Initial value of the BuyMake property.</param>
    '''<param name="assyPartActive">Initial value of the AssyPartActive property.</param>
    '''<param name="costCode">Initial value of the CostCode property.</param>
    '''<param name="routing">Initial value of the Routing property.</param>
    '''<param name="itemType">Initial value of the ItemType property.</param>
    Public Shared Function CreateAssyPart(ByVal assyPartId As Integer, ByVal assyPartNum As String, ByVal buyMake As Byte, ByVal assyPartActive As Byte, ByVal costCode As String, ByVal routing As Integer, ByVal itemType As Integer) As AssyPart
        Dim assyPart As New AssyPart()
        assyPart.AssyPartId = assyPartId
        assyPart.AssyPartNum = assyPartNum
        assyPart.BuyMake = buyMake
        assyPart.AssyPartActive = assyPartActive
        assyPart.CostCode = costCode
        assyPart.Routing = routing
        assyPart.ItemType = itemType
        Return assyPart
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssyPartId() As Integer
        Get
            Return Me._AssyPartId
        End Get
        Set
            If (Me._AssyPartId <> value) Then
                Me.ReportPropertyChanging("AssyPartId")
                Me._AssyPartId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssyPartId")
            End If
        End Set
    End Property
    Private _AssyPartId As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssyPartNum() As String
        Get
            Return Me._AssyPartNum
        End Get
        Set
            Me.ReportPropertyChanging("AssyPartNum")
            Me._AssyPartNum = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("AssyPartNum")
        End Set
    End Property
    Private _AssyPartNum As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssyDesc1() As String
        Get
            Return Me._AssyDesc1
        End Get
        Set
            Me.ReportPropertyChanging("AssyDesc1")
            Me._AssyDesc1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssyDesc1")
        End Set
    End Property
    Private _AssyDesc1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssyDesc2() As String
        Get
            Return Me._AssyDesc2
        End Get
        Set
            Me.ReportPropertyChanging("AssyDesc2")
            Me._AssyDesc2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssyDesc2")
        End Set
    End Property
    Private _AssyDesc2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OFOKanban() As String
        Get
            Return Me._OFOKanban
        End Get
        Set
            Me.ReportPropertyChanging("OFOKanban")
            Me._OFOKanban = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OFOKanban")
        End Set
    End Property
    Private _OFOKanban As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BuyMake() As Byte
        Get
            Return Me._BuyMake
        End Get
        Set
            Me.ReportPropertyChanging("BuyMake")
            Me._BuyMake = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BuyMake")
        End Set
    End Property
    Private _BuyMake As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssyPartActive() As Byte
        Get
            Return Me._AssyPartActive
        End Get
        Set
            Me.ReportPropertyChanging("AssyPartActive")
            Me._AssyPartActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssyPartActive")
        End Set
    End Property
    Private _AssyPartActive As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DateAdded() As System.Nullable(Of Date)
        Get
            Return Me._DateAdded
        End Get
        Set
            Me.ReportPropertyChanging("DateAdded")
            Me._DateAdded = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateAdded")
        End Set
    End Property
    Private _DateAdded As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CostCode() As String
        Get
            Return Me._CostCode
        End Get
        Set
            Me.ReportPropertyChanging("CostCode")
            Me._CostCode = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CostCode")
        End Set
    End Property
    Private _CostCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UOM() As String
        Get
            Return Me._UOM
        End Get
        Set
            Me.ReportPropertyChanging("UOM")
            Me._UOM = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UOM")
        End Set
    End Property
    Private _UOM As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UnitCost() As System.Nullable(Of Decimal)
        Get
            Return Me._UnitCost
        End Get
        Set
            Me.ReportPropertyChanging("UnitCost")
            Me._UnitCost = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UnitCost")
        End Set
    End Property
    Private _UnitCost As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Vendor() As String
        Get
            Return Me._Vendor
        End Get
        Set
            Me.ReportPropertyChanging("Vendor")
            Me._Vendor = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Vendor")
        End Set
    End Property
    Private _Vendor As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Routing() As Integer
        Get
            Return Me._Routing
        End Get
        Set
            Me.ReportPropertyChanging("Routing")
            Me._Routing = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Routing")
        End Set
    End Property
    Private _Routing As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ItemType() As Integer
        Get
            Return Me._ItemType
        End Get
        Set
            Me.ReportPropertyChanging("ItemType")
            Me._ItemType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ItemType")
        End Set
    End Property
    Private _ItemType As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MaterialCost() As System.Nullable(Of Decimal)
        Get
            Return Me._MaterialCost
        End Get
        Set
            Me.ReportPropertyChanging("MaterialCost")
            Me._MaterialCost = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MaterialCost")
        End Set
    End Property
    Private _MaterialCost As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LaborCost() As System.Nullable(Of Decimal)
        Get
            Return Me._LaborCost
        End Get
        Set
            Me.ReportPropertyChanging("LaborCost")
            Me._LaborCost = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborCost")
        End Set
    End Property
    Private _LaborCost As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OveheadCost() As System.Nullable(Of Decimal)
        Get
            Return Me._OveheadCost
        End Get
        Set
            Me.ReportPropertyChanging("OveheadCost")
            Me._OveheadCost = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OveheadCost")
        End Set
    End Property
    Private _OveheadCost As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property O08FBUR() As System.Nullable(Of Decimal)
        Get
            Return Me._O08FBUR
        End Get
        Set
            Me.ReportPropertyChanging("O08FBUR")
            Me._O08FBUR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("O08FBUR")
        End Set
    End Property
    Private _O08FBUR As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property O09PBUR() As System.Nullable(Of Decimal)
        Get
            Return Me._O09PBUR
        End Get
        Set
            Me.ReportPropertyChanging("O09PBUR")
            Me._O09PBUR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("O09PBUR")
        End Set
    End Property
    Private _O09PBUR As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property O10AMU() As System.Nullable(Of Decimal)
        Get
            Return Me._O10AMU
        End Get
        Set
            Me.ReportPropertyChanging("O10AMU")
            Me._O10AMU = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("O10AMU")
        End Set
    End Property
    Private _O10AMU As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property O11VBUR() As System.Nullable(Of Decimal)
        Get
            Return Me._O11VBUR
        End Get
        Set
            Me.ReportPropertyChanging("O11VBUR")
            Me._O11VBUR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("O11VBUR")
        End Set
    End Property
    Private _O11VBUR As System.Nullable(Of Decimal)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_AssyParts", "TPickLoc1")>  _
    Public Property TPickLoc1() As EntityCollection(Of TPickLoc1)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_AssyParts", "TPickLoc1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_AssyParts", "TPickLoc1", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_AssyParts", "ProdFlowLane")>  _
    Public Property ProdFlowLanes() As EntityCollection(Of ProdFlowLane)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_AssyParts", "ProdFlowLane")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_AssyParts", "ProdFlowLane", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel1"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class DepartmentLevel1
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new DepartmentLevel1 object.
    '''</summary>
    '''<param name="deptL1Id">Initial value of the DeptL1Id property.</param>
    '''<param name="deptL1Abbrv">Initial value of the DeptL1Abbrv property.</param>
    '''<param name="deptL1Name">Initial value of the DeptL1Name property.</param>
    '''<param name="deptL1Value">Initial value of the DeptL1Value property.</param>
    Public Shared Function CreateDepartmentLevel1(ByVal deptL1Id As Integer, ByVal deptL1Abbrv As String, ByVal deptL1Name As String, ByVal deptL1Value As Byte) As DepartmentLevel1
        Dim departmentLevel1 As New DepartmentLevel1()
        departmentLevel1.DeptL1Id = deptL1Id
        departmentLevel1.DeptL1Abbrv = deptL1Abbrv
        departmentLevel1.DeptL1Name = deptL1Name
        departmentLevel1.DeptL1Value = deptL1Value
        Return departmentLevel1
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL1Id() As Integer
        Get
            Return Me._DeptL1Id
        End Get
        Set
            If (Me._DeptL1Id <> value) Then
                Me.ReportPropertyChanging("DeptL1Id")
                Me._DeptL1Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DeptL1Id")
            End If
        End Set
    End Property
    Private _DeptL1Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL1Abbrv() As String
        Get
            Return Me._DeptL1Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DeptL1Abbrv")
            Me._DeptL1Abbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DeptL1Abbrv")
        End Set
    End Property
    Private _DeptL1Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL1Name() As String
        Get
            Return Me._DeptL1Name
        End Get
        Set
            Me.ReportPropertyChanging("DeptL1Name")
            Me._DeptL1Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DeptL1Name")
        End Set
    End Property
    Private _DeptL1Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL1Value() As Byte
        Get
            Return Me._DeptL1Value
        End Get
        Set
            Me.ReportPropertyChanging("DeptL1Value")
            Me._DeptL1Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeptL1Value")
        End Set
    End Property
    Private _DeptL1Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL1Active() As System.Nullable(Of Boolean)
        Get
            Return Me._DeptL1Active
        End Get
        Set
            Me.ReportPropertyChanging("DeptL1Active")
            Me._DeptL1Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeptL1Active")
        End Set
    End Property
    Private _DeptL1Active As System.Nullable(Of Boolean)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel2")>  _
    Public Property DepartmentLevel2() As EntityCollection(Of DepartmentLevel2)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel2")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel2", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel1_SEPlants", "SEPlant")>  _
    Public Property SEPlant() As SEPlant
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_DepartmentLevel1_SEPlants", "SEPlant").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_DepartmentLevel1_SEPlants", "SEPlant").Value = value
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property SEPlantReference() As EntityReference(Of SEPlant)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEPlant)("SECTModel.FK_DepartmentLevel1_SEPlants", "SEPlant")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SEPlant)("SECTModel.FK_DepartmentLevel1_SEPlants", "SEPlant", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel2"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class DepartmentLevel2
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new DepartmentLevel2 object.
    '''</summary>
    '''<param name="deptL2Id">Initial value of the DeptL2Id property.</param>
    '''<param name="deptL2Abbrv">Initial value of the DeptL2Abbrv property.</param>
    '''<param name="deptL2Name">Initial value of the DeptL2Name property.</param>
    '''<param name="deptL2Value">Initial value of the DeptL2Value property.</param>
    Public Shared Function CreateDepartmentLevel2(ByVal deptL2Id As Integer, ByVal deptL2Abbrv As String, ByVal deptL2Name As String, ByVal deptL2Value As Byte) As DepartmentLevel2
        Dim departmentLevel2 As New DepartmentLevel2()
        departmentLevel2.DeptL2Id = deptL2Id
        departmentLevel2.DeptL2Abbrv = deptL2Abbrv
        departmentLevel2.DeptL2Name = deptL2Name
        departmentLevel2.DeptL2Value = deptL2Value
        Return departmentLevel2
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL2Id() As Integer
        Get
            Return Me._DeptL2Id
        End Get
        Set
            If (Me._DeptL2Id <> value) Then
                Me.ReportPropertyChanging("DeptL2Id")
                Me._DeptL2Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DeptL2Id")
            End If
        End Set
    End Property
    Private _DeptL2Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL2Abbrv() As String
        Get
            Return Me._DeptL2Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("DeptL2Abbrv")
            Me._DeptL2Abbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DeptL2Abbrv")
        End Set
    End Property
    Private _DeptL2Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL2Name() As String
        Get
            Return Me._DeptL2Name
        End Get
        Set
            Me.ReportPropertyChanging("DeptL2Name")
            Me._DeptL2Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DeptL2Name")
        End Set
    End Property
    Private _DeptL2Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL2Value() As Byte
        Get
            Return Me._DeptL2Value
        End Get
        Set
            Me.ReportPropertyChanging("DeptL2Value")
            Me._DeptL2Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeptL2Value")
        End Set
    End Property
    Private _DeptL2Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL2Active() As System.Nullable(Of Boolean)
        Get
            Return Me._DeptL2Active
        End Get
        Set
            Me.ReportPropertyChanging("DeptL2Active")
            Me._DeptL2Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DeptL2Active")
        End Set
    End Property
    Private _DeptL2Active As System.Nullable(Of Boolean)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel1")>  _
    Public Property DepartmentLevel1() As DepartmentLevel1
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel1").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel1").Value = value
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property DepartmentLevel1Reference() As EntityReference(Of DepartmentLevel1)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel1)("SECTModel.FK_DepartmentLevel2_DepartmentLevel1", "DepartmentLevel1", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel3")>  _
    Public Property DepartmentLevel3() As EntityCollection(Of DepartmentLevel3)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel3")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel3", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
