' Defines a pick-type lookup entity with a key, an abbreviation, a description and two optional
' integers, all tracked through change notifications. The TPickLoc1 collection is the many side of
' the association whose single side is TPickLoc1.TPickType. Locations added to the collection, or
' given this type, appear on both ends through the relationship manager.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference lets the data-contract serializer write this type once even when many TPickLoc1 rows
''' in a graph point back to it.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="TPickType")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class TPickType
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TPickType object.
    '''</summary>
    '''<param name="pickTypeId">Initial value of the PickTypeId property.</param>
    '''<param name="pTypeAbbr">Initial value of the PTypeAbbr property.</param>
    '''<param name="pTypeDesc">Initial value of the PTypeDesc property.</param>
    Public Shared Function CreateTPickType(ByVal pickTypeId As Int32, ByVal pTypeAbbr As String, ByVal pTypeDesc As String) As TPickType
        ' The factory fills the key and both required strings. Passing Nothing for either string
        ' throws from its setter, while POrder and PControl stay Nothing.
        Dim newPickType As New TPickType()
        newPickType.PickTypeId = pickTypeId
        newPickType.PTypeAbbr = pTypeAbbr
        newPickType.PTypeDesc = pTypeDesc
        Return newPickType
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property PickTypeId() As Int32
        Get
            Return _PickTypeId
        End Get
        Set
            ' An unchanged key is not reported, so reassigning the same id to an attached entity
            ' does not raise a key-change error.
            If (_PickTypeId <> value) Then
                ReportPropertyChanging("PickTypeId")
                _PickTypeId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("PickTypeId")
            End If
        End Set
    End Property
    Private _PickTypeId As Int32
    
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property PTypeAbbr() As String
        Get
            Return _PTypeAbbr
        End Get
        Set
            ReportPropertyChanging("PTypeAbbr")
            ' SetValidValue with false throws on Nothing, which enforces the non-nullable column
            ' before anything is saved.
            _PTypeAbbr = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("PTypeAbbr")
        End Set
    End Property
    Private _PTypeAbbr As String
    
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property PTypeDesc() As String
        Get
            Return _PTypeDesc
        End Get
        Set
            ReportPropertyChanging("PTypeDesc")
            _PTypeDesc = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("PTypeDesc")
        End Set
    End Property
    Private _PTypeDesc As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()>  _
    Public Property POrder() As Nullable(Of Int32)
        Get
            Return _POrder
        End Get
        Set
            ' Nullable integers are stored as given, and a change is reported on every assignment,
            ' including Nothing.
            ReportPropertyChanging("POrder")
            _POrder = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("POrder")
        End Set
    End Property
    Private _POrder As Nullable(Of Int32)
    
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()>  _
    Public Property PControl() As Nullable(Of Int32)
        Get
            Return _PControl
        End Get
        Set
            ReportPropertyChanging("PControl")
            _PControl = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PControl")
        End Set
    End Property
    Private _PControl As Nullable(Of Int32)

    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_TPickType", "TPickLoc1")>  _
    Public Property TPickLoc1() As EntityCollection(Of TPickLoc1)
        Get
            ' The collection comes from the relationship manager, so it can be empty until related
            ' rows are loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_TPickType", "TPickLoc1")
        End Get
        Set
            ' A Nothing assignment is ignored, and a non-empty collection is installed only
            ' through InitializeRelatedCollection, as in deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TPickLoc1)("SECTModel.FK_TPickLoc1_TPickType", "TPickLoc1", value)
            End If
        End Set
    End Property

    #End Region

End Class
