' Defines an Entity Framework entity for SE0085VMSModel with an integer key, a required Long, a
' required name and description, and an optional active flag. It has two navigations, both
' resolved through the inherited RelationshipManager: a single DocumentControl and a collection of
' ProductVerification rows. Scalar setters report each write to the change tracker through the
' ReportPropertyChanging and ReportPropertyChanged pair. CreateQCVerificationPoint supplies every
' non-nullable scalar, while relationships and the flag are filled in later.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Data.Objects.SqlClient

''' <summary>
''' IsReference:=True keeps repeated references as one serialized object, so a ProductVerification
''' that points back here does not cause a serialization cycle.
''' </summary>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="QCVerificationPoint")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class QCVerificationPoint
    Inherits EntityObject
    '''<summary>
    ''' There are no comments for Property VPointId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property VPointId() As Integer
        Get
            Return _VPointId
        End Get
        Set(ByVal value As Integer)
            ' The key setter only notifies, and so only hits the change tracker, when the new id
            ' differs from the stored one.
            If (_VPointId <> value) Then
                ReportPropertyChanging("VPointId")
                _VPointId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("VPointId")
            End If
        End Set
    End Property
    Private _VPointId As Integer

    '''<summary>
    ''' There are no comments for Property VPointComposite in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property VPointComposite() As Long
        Get
            ' Long gives this required value a 64-bit range; since it is not nullable, a new
            ' entity holds 0 until it is set.
            Return _VPointComposite
        End Get
        Set(ByVal value As Long)
            ReportPropertyChanging("VPointComposite")
            _VPointComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VPointComposite")
        End Set
    End Property
    Private _VPointComposite As Long

    '''<summary>
    ''' There are no comments for Property VPointName in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property VPointName() As String
        Get
            Return _VPointName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VPointName")
            ' False rejects Nothing by throwing ConstraintException in SetValidValue, whereas an
            ' empty string is stored as it is.
            _VPointName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("VPointName")
        End Set
    End Property
    Private _VPointName As String

    '''<summary>
    ''' There are no comments for Property VPointDescription in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property VPointDescription() As String
        Get
            Return _VPointDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VPointDescription")
            ' The same non-null rule applies to the description, so CreateQCVerificationPoint
            ' fails when given Nothing here.
            _VPointDescription = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("VPointDescription")
        End Set
    End Property
    Private _VPointDescription As String

    '''<summary>
    ''' There are no comments for Property VPointActive in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property VPointActive() As Nullable(Of Boolean)
        Get
            Return _VPointActive
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("VPointActive")
            ' Nothing is a valid stored value, and CreateQCVerificationPoint leaves this flag at
            ' Nothing.
            _VPointActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VPointActive")
        End Set
    End Property
    Private _VPointActive As Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for DocumentControl in the schema.
    '''</summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_QCVerificationPoint_DocumentControl", "DocumentControl")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property DocumentControl() As DocumentControl
        Get
            ' Resolves the single DocumentControl over FK_QCVerificationPoint_DocumentControl and
            ' returns Nothing if none is attached or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentControl)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "DocumentControl").Value
        End Get
        Set(ByVal value As DocumentControl)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentControl)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "DocumentControl").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DocumentControlReference() As EntityReference(Of DocumentControl)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentControl)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "DocumentControl")
        End Get
        Set(ByVal value As EntityReference(Of DocumentControl))
            ' An incoming Nothing leaves the current reference untouched; otherwise the given
            ' reference, typically a deserialized one, is initialized for this association and
            ' role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DocumentControl)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "DocumentControl", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for ProductVerification in the schema.
    '''</summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_ProductVerification_QCVerificationPoint", "ProductVerification")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property ProductVerifications() As EntityCollection(Of ProductVerification)
        Get
            ' The role name is ProductVerification while the property is plural; the returned
            ' collection is the tracked one, so adding or removing items changes the relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductVerification)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "ProductVerification")
        End Get
        Set(ByVal value As EntityCollection(Of ProductVerification))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductVerification)("SE0085VMSModel.FK_ProductVerification_QCVerificationPoint", "ProductVerification", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' Create a new QCVerificationPoint object.
    '''</summary>
    Public Shared Function CreateQCVerificationPoint(ByVal vPointId As Integer, ByVal vPointComposite As Long, ByVal vPointName As String, ByVal vPointDescription As String) As QCVerificationPoint
        ' For example, CreateQCVerificationPoint(10, 5000000000, "VP", "Check") stores all four
        ' values, since the Long holds numbers past the Integer range, and leaves VPointActive
        ' Nothing with no DocumentControl attached.
        Dim newQCVerificationPoint As New QCVerificationPoint
        newQCVerificationPoint.VPointId = vPointId
        newQCVerificationPoint.VPointComposite = vPointComposite
        newQCVerificationPoint.VPointName = vPointName
        newQCVerificationPoint.VPointDescription = vPointDescription
        Return newQCVerificationPoint
    End Function

End Class
