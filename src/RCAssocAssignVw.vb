' Defines an Entity Framework entity with no navigation properties whose identity is a six-part
' key. The key is made of four integers (RootCauseId, RootCauseAssignedAssocId, AssocId,
' AssocEmpId) plus the first and last name strings. Key setters skip notifications when a value is
' unchanged, while the other setters always notify. Every string outside the key is nullable.
' CreateRCAssocAssignVw fills exactly the six key members, and the contact fields and flags stay
' Nothing until set.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects
Imports System.Data.EntityClient
Imports System.Data.Objects.DataClasses
Imports System.Data.Objects.SqlClient

''' <summary>
''' The EntityKey is built from all six key properties, so two instances are the same entity only
''' when every part matches; ids 1, 2, 3, 4 with "Ann"/"Lee" differ from the same ids with
''' "Ann"/"Li".
''' </summary>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RCAssocAssignVw")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class RCAssocAssignVw
    Inherits EntityObject
    '''<summary>
    ''' There are no comments for Property RootCauseId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseId() As Integer
        Get
            Return _RootCauseId
        End Get
        Set(ByVal value As Integer)
            ' Each integer key setter uses this guard, so re-assigning an unchanged id produces no
            ' change notification.
            If (_RootCauseId <> value) Then
                ReportPropertyChanging("RootCauseId")
                _RootCauseId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseId")
            End If
        End Set
    End Property
    Private _RootCauseId As Integer

    '''<summary>
    ''' There are no comments for Property RootCauseAssignedAssocId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseAssignedAssocId() As Integer
        Get
            Return _RootCauseAssignedAssocId
        End Get
        Set(ByVal value As Integer)
            If (_RootCauseAssignedAssocId <> value) Then
                ReportPropertyChanging("RootCauseAssignedAssocId")
                _RootCauseAssignedAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseAssignedAssocId")
            End If
        End Set
    End Property
    Private _RootCauseAssignedAssocId As Integer

    '''<summary>
    ''' There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(ByVal value As Integer)
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Integer

    '''<summary>
    ''' There are no comments for Property AssocEmpId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocEmpId() As Integer
        Get
            Return _AssocEmpId
        End Get
        Set(ByVal value As Integer)
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer

    '''<summary>
    ''' There are no comments for Property AssocLaborName in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AssocLaborName")
            ' True lets SetValidValue accept Nothing, matching IsNullable:=True in the mapping
            ' attribute, and it performs no length or format check.
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String

    '''<summary>
    ''' There are no comments for Property AssocFirstName in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(ByVal value As String)
            ' VB's string <> treats Nothing and "" as equal, so on a fresh instance assigning
            ' either one skips this block entirely: there is no notification, no SetValidValue
            ' check, and the field stays Nothing. Under the default Option Compare Binary the test
            ' is case-sensitive, so "ann" after "Ann" counts as a change.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                ' This line is reached only with a differing value, so if the field holds text and
                ' Nothing is assigned, the False flag makes SetValidValue throw a
                ' ConstraintException.
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As String

    '''<summary>
    ''' There are no comments for Property AssocLogin in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String

    '''<summary>
    ''' There are no comments for Property AssocSESA in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String

    '''<summary>
    ''' There are no comments for Property AssocLastName in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(ByVal value As String)
            ' This setter follows the same rules as AssocFirstName: Nothing or "" on an empty
            ' field is silently skipped, and Nothing replacing existing text throws.
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As String

    '''<summary>
    ''' There are no comments for Property AssocEmail in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String

    '''<summary>
    ''' There are no comments for Property AssocQCInsp in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocQCInsp() As Nullable(Of Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocQCInsp")
            ' AssocQCInsp is a three-state flag (True, False or Nothing), and it remains Nothing
            ' on entities made by CreateRCAssocAssignVw.
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property AssocActive in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocActive() As Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property AssocPhone in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(ByVal value As String)
            ' Phone and extension are kept as strings and stored unchanged, so leading zeros or
            ' symbols survive; Nothing is accepted.
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String

    '''<summary>
    ''' There are no comments for Property AssocExt in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

    '''<summary>
    ''' Create a new RCAssocAssignVw object.
    '''</summary>
    Public Shared Function CreateRCAssocAssignVw(ByVal rootCauseId As Integer, ByVal rootCauseAssignedAssocId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As RCAssocAssignVw
        ' For example, CreateRCAssocAssignVw(1, 2, 3, 4, "Ann", "Lee") sets the four ids and both
        ' names; every other property keeps its default of Nothing.
        Dim newRCAssocAssignVw As New RCAssocAssignVw
        newRCAssocAssignVw.RootCauseId = rootCauseId
        newRCAssocAssignVw.RootCauseAssignedAssocId = rootCauseAssignedAssocId
        newRCAssocAssignVw.AssocId = assocId
        newRCAssocAssignVw.AssocEmpId = assocEmpId
        ' Because of the name setters' guard, passing Nothing or "" for either name leaves it
        ' Nothing without raising an error here.
        newRCAssocAssignVw.AssocFirstName = assocFirstName
        newRCAssocAssignVw.AssocLastName = assocLastName
        Return newRCAssocAssignVw
    End Function

End Class
