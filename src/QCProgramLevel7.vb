' Defines the Entity Framework entity for QCProgramLevel7 in SE0085VMSModel, with an integer key,
' a required abbreviation, name and byte value, and an optional active flag. Scalar setters wrap
' each write in ReportPropertyChanging and ReportPropertyChanged so the change tracker records it.
' The single navigation to QCProgramLevel6 is served by the inherited RelationshipManager rather
' than a field. Its association name matches the collection that QCProgramLevel6 exposes, so both
' classes edit one relationship.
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
''' IsReference:=True preserves object identity under DataContractSerializer, which the
''' back-reference to QCProgramLevel6 needs to avoid an endless cycle.
''' </summary>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel7")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class QCProgramLevel7
    Inherits EntityObject
    '''<summary>
    ''' There are no comments for Property QCProgL7Id in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL7Id() As Integer
        Get
            Return _QCProgL7Id
        End Get
        Set(ByVal value As Integer)
            ' Assigning the id it already holds is a no-op with no notifications; only a changed
            ' key is reported.
            If (_QCProgL7Id <> value) Then
                ReportPropertyChanging("QCProgL7Id")
                _QCProgL7Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("QCProgL7Id")
            End If
        End Set
    End Property
    Private _QCProgL7Id As Integer

    '''<summary>
    ''' There are no comments for Property QCProgL7Abbrv in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL7Abbrv() As String
        Get
            Return _QCProgL7Abbrv
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("QCProgL7Abbrv")
            ' With False, a Nothing name or abbreviation throws a ConstraintException inside
            ' SetValidValue, after ReportPropertyChanging has already fired, and the stored value
            ' stays as it was.
            _QCProgL7Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("QCProgL7Abbrv")
        End Set
    End Property
    Private _QCProgL7Abbrv As String

    '''<summary>
    ''' There are no comments for Property QCProgL7Name in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL7Name() As String
        Get
            Return _QCProgL7Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("QCProgL7Name")
            _QCProgL7Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("QCProgL7Name")
        End Set
    End Property
    Private _QCProgL7Name As String

    '''<summary>
    ''' There are no comments for Property QCProgL7Value in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL7Value() As Byte
        Get
            Return _QCProgL7Value
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("QCProgL7Value")
            ' Byte holds 0–255, and callers passing an Integer must convert explicitly under
            ' Option Strict.
            _QCProgL7Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QCProgL7Value")
        End Set
    End Property
    Private _QCProgL7Value As Byte

    '''<summary>
    ''' There are no comments for Property QCProgL7Active in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property QCProgL7Active() As Nullable(Of Boolean)
        Get
            Return _QCProgL7Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("QCProgL7Active")
            ' This is a three-state flag (True, False or Nothing), and it stays Nothing on
            ' entities built by CreateQCProgramLevel6's counterpart below.
            _QCProgL7Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QCProgL7Active")
        End Set
    End Property
    Private _QCProgL7Active As Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for QCProgramLevel6 in the schema.
    '''</summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel6")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property QCProgramLevel6() As QCProgramLevel6
        Get
            ' Follows FK_QCProgramLevel7_QCProgramLevel6 to the parent, yielding Nothing when none
            ' is attached; setting a different parent lets Entity Framework move this row into
            ' that parent's QCProgramLevel7 collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel6").Value
        End Get
        Set(ByVal value As QCProgramLevel6)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel6").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property QCProgramLevel6Reference() As EntityReference(Of QCProgramLevel6)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel6")
        End Get
        Set(ByVal value As EntityReference(Of QCProgramLevel6))
            ' Nothing is skipped so the current reference survives; a non-null reference, for
            ' example one restored by deserialization, is bound to this entity's relationship end.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel6", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' Create a new QCProgramLevel7 object.
    '''</summary>
    Public Shared Function CreateQCProgramLevel7(ByVal qCProgL7Id As Integer, ByVal qCProgL7Abbrv As String, ByVal qCProgL7Name As String, ByVal qCProgL7Value As Byte) As QCProgramLevel7
        ' CreateQCProgramLevel7(7, "X", "Extra", 1) sets exactly these four required members; the
        ' active flag and the parent link must be set afterwards.
        Dim newQCProgramLevel7 As New QCProgramLevel7
        newQCProgramLevel7.QCProgL7Id = qCProgL7Id
        newQCProgramLevel7.QCProgL7Abbrv = qCProgL7Abbrv
        newQCProgramLevel7.QCProgL7Name = qCProgL7Name
        newQCProgramLevel7.QCProgL7Value = qCProgL7Value
        Return newQCProgramLevel7
    End Function

End Class
