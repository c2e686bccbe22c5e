' Maps one product verification record of the SE0085VMSModel entity model onto an Entity Framework
' EntityObject. Its scalar setters follow the same report-changing, validate, report-changed
' sequence that drives change tracking, and only the ProdVerId key is guarded by an equality
' check. Navigation properties reach related entities through the RelationshipManager by
' association and role name. ProductNonConformances is the other end of the association that
' ProductNonConformance.ProductVerification uses, so the manager keeps both sides consistent. The
' factory fills the key and the one other non-nullable column.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True lets a verification and its non-conformances, which point at each other,
''' serialize as a graph without repeating objects.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="ProductVerification")>
<Serializable(), DataContractAttribute(IsReference:=True)>
Public Class ProductVerification
    Inherits EntityObject
#Region "Factory Method"

    '''<summary>
    ''' Create a new ProductVerification object.
    '''</summary>
    '''<param name="prodVerId">Initial value of the ProdVerId property.</param>
    '''<param name="ordSectsId">Initial value of the OrdSectsId property.</param>
    Public Shared Function CreateProductVerification(prodVerId As Int32, ordSectsId As Int32) As ProductVerification
        ' ProdVerRv is not set here and stays Nothing, which its setter permits because that
        ' column is nullable.
        Dim verification As New TELNOVIO.garraVex.ProductVerification()
        verification.ProdVerId = prodVerId
        verification.OrdSectsId = ordSectsId
        Return verification
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Key property. Assigning the current value raises no change events, while every other setter
    ''' here reports unconditionally.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ProdVerId() As Int32
        Get
            Return _ProdVerId
        End Get
        Set
            If _ProdVerId <> Value Then
                ReportPropertyChanging("ProdVerId")
                _ProdVerId = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ProdVerId")
            End If
        End Set
    End Property
    Private _ProdVerId As Int32

    ''' <summary>
    ''' Unlike NonConfRv on ProductNonConformance, this byte array is nullable: the True flag lets
    ''' Nothing through SetValidValue.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProdVerRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(_ProdVerRv)
        End Get
        Set
            ReportPropertyChanging("ProdVerRv")
            _ProdVerRv = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ProdVerRv")
        End Set
    End Property
    Private _ProdVerRv As Byte()

    ''' <summary>
    ''' Required Int32 with no nullable wrapper. An instance created with New instead of the factory
    ''' starts at 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property OrdSectsId() As Int32
        Get
            Return _OrdSectsId
        End Get
        Set
            ReportPropertyChanging("OrdSectsId")
            _OrdSectsId = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("OrdSectsId")
        End Set
    End Property
    Private _OrdSectsId As Int32

    ''' <summary>
    ''' Three-state flag: True, False or Nothing, with Nothing kept distinct from False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProdVerNonConfExist() As Nullable(Of Boolean)
        Get
            Return _ProdVerNonConfExist
        End Get
        Set
            ReportPropertyChanging("ProdVerNonConfExist")
            _ProdVerNonConfExist = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ProdVerNonConfExist")
        End Set
    End Property
    Private _ProdVerNonConfExist As Nullable(Of Boolean)

    ''' <summary>
    ''' This class never sets ProdVerUpdatedLogin or ProdVerUpdatedDt itself, so they change only
    ''' when a caller assigns them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProdVerUpdatedLogin() As String
        Get
            Return _ProdVerUpdatedLogin
        End Get
        Set
            ReportPropertyChanging("ProdVerUpdatedLogin")
            _ProdVerUpdatedLogin = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ProdVerUpdatedLogin")
        End Set
    End Property
    Private _ProdVerUpdatedLogin As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProdVerUpdatedDt() As Nullable(Of Date)
        Get
            Return _ProdVerUpdatedDt
        End Get
        Set
            ReportPropertyChanging("ProdVerUpdatedDt")
            _ProdVerUpdatedDt = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ProdVerUpdatedDt")
        End Set
    End Property
    Private _ProdVerUpdatedDt As Nullable(Of Date)

    ''' <summary>
    ''' Nullable string, so Nothing and an empty string are both accepted and stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProdVerComments() As String
        Get
            Return _ProdVerComments
        End Get
        Set
            ReportPropertyChanging("ProdVerComments")
            _ProdVerComments = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ProdVerComments")
        End Set
    End Property
    Private _ProdVerComments As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Collection side of the FK_ProductNonConformance_ProductVerification association. Adding a
    ''' non-conformance here sets that entity's ProductVerification reference through the same
    ''' manager.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_ProductVerification", "ProductNonConformance")>
    Public Property ProductNonConformances() As EntityCollection(Of ProductNonConformance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductNonConformance")
        End Get
        Set
            ' Nothing is ignored, so assigning it never empties the collection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductNonConformance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single related QCVerificationPoint. The attribute order differs from the other navigation
    ''' properties, but the order of attributes has no effect.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductVerification_QCVerificationPoint", "QCVerificationPoint")>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    Public Property QCVerificationPoint() As QCVerificationPoint
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCVerificationPoint)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "QCVerificationPoint").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCVerificationPoint)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "QCVerificationPoint").Value = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter ignores Nothing instead of clearing the reference.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property QCVerificationPointReference() As EntityReference(Of QCVerificationPoint)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCVerificationPoint)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "QCVerificationPoint")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCVerificationPoint)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "QCVerificationPoint", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of QCAssocPV entities reached through the FK_QCAssocPV_ProductVerification
    ''' association. Add and Remove on it change relationships in the manager.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCAssocPV_ProductVerification", "QCAssocPV")>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    Public Property QCAssocPVs() As EntityCollection(Of QCAssocPV)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCAssocPV)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "QCAssocPV")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCAssocPV)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "QCAssocPV", value)
            End If
        End Set
    End Property

#End Region

End Class
