' Defines an Entity Framework entity of the SE0085VMSModel conceptual model with an integer key,
' two required strings, a required byte and an optional flag. Each scalar setter wraps its write
' between ReportPropertyChanging and ReportPropertyChanged, so the owning ObjectContext's change
' tracker and any property-change listeners see the edit. The parent QCProgramLevel5 and the child
' QCProgramLevel7 rows are not held in fields. They are fetched from the RelationshipManager
' inherited from EntityObject, keyed by association name and target role. CreateQCProgramLevel6
' fills all the non-nullable scalars in one call.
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
''' IsReference:=True makes the DataContractSerializer write a shared object once and refer back to
''' it afterwards, which lets the two-way link with QCProgramLevel7 serialize without looping.
''' </summary>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel6")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class QCProgramLevel6
    Inherits EntityObject
    '''<summary>
    ''' There are no comments for Property QCProgL6Id in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL6Id() As Integer
        Get
            Return _QCProgL6Id
        End Get
        Set(ByVal value As Integer)
            ' Because of this equality test, re-assigning the current id sends no change
            ' notifications, and only a different value reaches the change tracker.
            If (_QCProgL6Id <> value) Then
                ReportPropertyChanging("QCProgL6Id")
                _QCProgL6Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("QCProgL6Id")
            End If
        End Set
    End Property
    Private _QCProgL6Id As Integer

    '''<summary>
    ''' There are no comments for Property QCProgL6Abbrv in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL6Abbrv() As String
        Get
            Return _QCProgL6Abbrv
        End Get
        Set(ByVal value As String)
            ' Unlike the key setter, non-key setters notify on every assignment, even when the new
            ' value equals the old one.
            ReportPropertyChanging("QCProgL6Abbrv")
            ' False marks the string as non-nullable, so assigning Nothing makes SetValidValue
            ' throw a ConstraintException and the field keeps its old value; an empty string is
            ' accepted.
            _QCProgL6Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("QCProgL6Abbrv")
        End Set
    End Property
    Private _QCProgL6Abbrv As String

    '''<summary>
    ''' There are no comments for Property QCProgL6Name in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL6Name() As String
        Get
            Return _QCProgL6Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("QCProgL6Name")
            _QCProgL6Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("QCProgL6Name")
        End Set
    End Property
    Private _QCProgL6Name As String

    '''<summary>
    ''' There are no comments for Property QCProgL6Value in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property QCProgL6Value() As Byte
        Get
            Return _QCProgL6Value
        End Get
        Set(ByVal value As Byte)
            ' Byte limits the value to 0–255; under Option Strict an Integer argument needs an
            ' explicit conversion such as CByte, which throws OverflowException above 255.
            ReportPropertyChanging("QCProgL6Value")
            _QCProgL6Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QCProgL6Value")
        End Set
    End Property
    Private _QCProgL6Value As Byte

    '''<summary>
    ''' There are no comments for Property QCProgL6Active in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property QCProgL6Active() As Nullable(Of Boolean)
        Get
            Return _QCProgL6Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("QCProgL6Active")
            ' Nothing is allowed here, and it is the value a new entity from CreateQCProgramLevel6
            ' keeps, since the factory never sets this property.
            _QCProgL6Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QCProgL6Active")
        End Set
    End Property
    Private _QCProgL6Active As Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for QCProgramLevel5 in the schema.
    '''</summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel5")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property QCProgramLevel5() As QCProgramLevel5
        Get
            ' Reads the parent through the FK_QCProgramLevel6_QCProgramLevel5 association and
            ' yields Nothing when no parent is attached or loaded; the setter changes that same
            ' tracked reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel5").Value
        End Get
        Set(ByVal value As QCProgramLevel5)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel5").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property QCProgramLevel5Reference() As EntityReference(Of QCProgramLevel5)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel5")
        End Get
        Set(ByVal value As EntityReference(Of QCProgramLevel5))
            ' A Nothing value is ignored, so the existing reference stays in place; a non-null
            ' reference, such as one produced by deserialization, is attached under the same
            ' association and role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel5", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for QCProgramLevel7 in the schema.
    '''</summary>
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel7")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property QCProgramLevel7() As EntityCollection(Of QCProgramLevel7)
        Get
            ' Returns the live child collection for the association that
            ' QCProgramLevel7.QCProgramLevel6 also uses, so adding a child here and setting that
            ' child's parent act on one relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel7)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel7")
        End Get
        Set(ByVal value As EntityCollection(Of QCProgramLevel7))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel7)("SE0085VMSModel.FK_QCProgramLevel7_QCProgramLevel6", "QCProgramLevel7", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' Create a new QCProgramLevel6 object.
    '''</summary>
    Public Shared Function CreateQCProgramLevel6(ByVal qCProgL6Id As Integer, ByVal qCProgL6Abbrv As String, ByVal qCProgL6Name As String, ByVal qCProgL6Value As Byte) As QCProgramLevel6
        ' For example, CreateQCProgramLevel6(3, "AB", "Alpha", 2) yields an entity holding those
        ' four values, with QCProgL6Active still Nothing and no parent or children; a Nothing
        ' abbreviation or name throws in its setter.
        Dim newQCProgramLevel6 As New QCProgramLevel6
        newQCProgramLevel6.QCProgL6Id = qCProgL6Id
        newQCProgramLevel6.QCProgL6Abbrv = qCProgL6Abbrv
        newQCProgramLevel6.QCProgL6Name = qCProgL6Name
        newQCProgramLevel6.QCProgL6Value = qCProgL6Value
        Return newQCProgramLevel6
    End Function

End Class
