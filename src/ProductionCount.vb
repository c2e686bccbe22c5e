' Maps the SECTModel ProductionCount entity for the Entity Framework: a key, a required
' work-centre string, a required date, three required integer quantities, and a reference to one
' AssemblyLine. Scalar setters report each write to the inherited change tracker, and the string
' setter refuses Nothing through StructuralObject.SetValidValue. The AssemblyLine link is looked
' up on each access through the RelationshipManager, using the FK_ProductionCounts_AssemblyLines
' association. Every scalar except the key is written unconditionally, so each assignment counts
' as a change.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="ProductionCount"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ProductionCount
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProductionCount object.
    '''</summary>
    '''<param name="prodCntId">Initial value of ProdCntId.</param>
    '''<param name="prodCntWorkCenter">Initial value of ProdCntWorkCenter.</param>
    '''<param name="prodCntDate">Initial value of ProdCntDate.</param>
    '''<param name="prodBklQty">Initial value of ProdBklQty.</param>
    '''<param name="prodCntQty">Initial value of ProdCntQty.</param>
    '''<param name="prodWIPQty">Initial value of ProdWIPQty.</param>
    Public Shared Function CreateProductionCount(prodCntId As Int32, prodCntWorkCenter As String, prodCntDate As Date, prodBklQty As Int32, prodCntQty As Int32, prodWIPQty As Int32) As ProductionCount
        ' Sets every scalar member; only the AssemblyLine link is left unset. The factory adds no
        ' range checks, so negative quantities are stored as given. A Nothing work centre throws
        ' from its setter before the date and quantities are assigned.
        Dim productionCount as ProductionCount = New ProductionCount()
        productionCount.ProdCntId = prodCntId
        productionCount.ProdCntWorkCenter = prodCntWorkCenter
        productionCount.ProdCntDate = prodCntDate
        productionCount.ProdBklQty = prodBklQty
        productionCount.ProdCntQty = prodCntQty
        productionCount.ProdWIPQty = prodWIPQty
        Return productionCount
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdCntId() As  Int32
        Get
            Return Me._ProdCntId
        End Get
        Set
            ' Guarded so that assigning the held key, such as 0 on a new object, raises no
            ' notifications.
            If (Me._ProdCntId <> value) Then
                Me.ReportPropertyChanging("ProdCntId")
                Me._ProdCntId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProdCntId")
            End If
        End Set
    End Property
    Private _ProdCntId As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdCntWorkCenter() As  String
        Get
            Return Me._ProdCntWorkCenter
        End Get
        Set
            Me.ReportPropertyChanging("ProdCntWorkCenter")
            ' Passing false makes a Nothing work centre fail with a ConstraintException, matching
            ' IsNullable:=false.
            Me._ProdCntWorkCenter = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ProdCntWorkCenter")
        End Set
    End Property
    Private _ProdCntWorkCenter As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdCntDate() As  Date
        Get
            Return Me._ProdCntDate
        End Get
        Set
            Me.ReportPropertyChanging("ProdCntDate")
            ' The column is non-nullable, so this is a plain Date. An object built without the
            ' factory keeps the default Date value until this setter runs.
            Me._ProdCntDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdCntDate")
        End Set
    End Property
    Private _ProdCntDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdBklQty() As  Int32
        Get
            Return Me._ProdBklQty
        End Get
        Set
            ' The three quantity setters share this shape: an Int32 stored as given, with both
            ' notifications raised even when the value is unchanged.
            Me.ReportPropertyChanging("ProdBklQty")
            Me._ProdBklQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdBklQty")
        End Set
    End Property
    Private _ProdBklQty As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdCntQty() As  Int32
        Get
            Return Me._ProdCntQty
        End Get
        Set
            Me.ReportPropertyChanging("ProdCntQty")
            Me._ProdCntQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdCntQty")
        End Set
    End Property
    Private _ProdCntQty As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdWIPQty() As  Int32
        Get
            Return Me._ProdWIPQty
        End Get
        Set
            Me.ReportPropertyChanging("ProdWIPQty")
            Me._ProdWIPQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdWIPQty")
        End Set
    End Property
    Private _ProdWIPQty As Int32
    
    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProductionCounts_AssemblyLines", "AssemblyLine")>  _
    Public Property AssemblyLine() As  AssemblyLine
        Get
            ' Resolves the single AssemblyLine through the relationship manager; Value is Nothing
            ' when none is attached or loaded, and assigning Nothing removes the link.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_ProductionCounts_AssemblyLines", "AssemblyLine").Value,AssemblyLine)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_ProductionCounts_AssemblyLines", "AssemblyLine").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssemblyLineReference() As  EntityReference(Of AssemblyLine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_ProductionCounts_AssemblyLines", "AssemblyLine")
        End Get
        Set
            ' Nothing is ignored here, so only a non-null EntityReference is installed, for
            ' example one rebuilt by data-contract deserialization of this DataMember.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssemblyLine)("SECTModel.FK_ProductionCounts_AssemblyLines", "AssemblyLine", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
