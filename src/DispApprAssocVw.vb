' Maps one row of the SE0085VMSModel entity type DispApprAssocVw onto an Entity Framework
' EntityObject. Each column is a property whose setter notifies the change tracker before and
' after writing a private backing field. Six non-nullable members form the entity key together:
' NonConfId, DispApprvAssocId, AssocId, AssocEmpId, AssocFirstName and AssocLastName. The factory
' sets exactly those six, and the eight nullable columns stay at Nothing until assigned. Key
' setters report a change only when the value differs, while the nullable setters report on every
' assignment.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DispApprAssocVw")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class DispApprAssocVw
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new DispApprAssocVw object.
    ''' </summary>
    ''' <param name="nonConfId">Initial value of the NonConfId property.</param>
    ''' <param name="dispApprvAssocId">Initial value of the DispApprvAssocId property.</param>
    ''' <param name="assocId">Initial value of the AssocId property.</param>
    ''' <param name="assocEmpId">Initial value of the AssocEmpId property.</param>
    ''' <param name="assocFirstName">Initial value of the AssocFirstName property.</param>
    ''' <param name="assocLastName">Initial value of the AssocLastName property.</param>
    Public Shared Function CreateDispApprAssocVw(nonConfId As Integer, dispApprvAssocId As Integer, assocId As Integer, assocEmpId As Integer, assocFirstName As String, assocLastName As String) As DispApprAssocVw
        ' Starts from a new object whose Integer fields are 0 and String fields are Nothing, then
        ' assigns through the property setters, so each value gets the same checks and
        ' notifications as any later edit. Example: nonConfId 0 leaves the field at 0 and raises
        ' nothing, because the key guard sees no difference; nonConfId 42 raises Changing, stores
        ' 42, then raises Changed.
        Dim newDispApprAssocVw As New DispApprAssocVw
        newDispApprAssocVw.NonConfId = nonConfId
        newDispApprAssocVw.DispApprvAssocId = dispApprvAssocId
        newDispApprAssocVw.AssocId = assocId
        newDispApprAssocVw.AssocEmpId = assocEmpId
        newDispApprAssocVw.AssocFirstName = assocFirstName
        newDispApprAssocVw.AssocLastName = assocLastName
        Return newDispApprAssocVw
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property NonConfId() As Integer
        Get
            Return Me._NonConfId
        End Get
        Set(ByVal value As Integer)
            ' This is a key member, and the framework refuses key changes on a tracked entity
            ' inside ReportPropertyChanging. The inequality test keeps a same-value assignment
            ' from ever reaching that call.
            If (Me._NonConfId <> value) Then
                ' Changing must be raised before the field is written so the tracker can take the
                ' old value; Changed, raised after the write, marks the property modified.
                ReportPropertyChanging("NonConfId")
                ' For an Integer, SetValidValue returns the value unchanged, so any Int32,
                ' negative included, is accepted.
                Me._NonConfId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field: a direct write here skips both notifications, so the tracker would never see
    ''' the change; code should go through the property setter.
    ''' </summary>
    Private _NonConfId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property DispApprvAssocId() As Integer
        Get
            Return Me._DispApprvAssocId
        End Get
        Set(ByVal value As Integer)
            If (Me._DispApprvAssocId <> value) Then
                ReportPropertyChanging("DispApprvAssocId")
                Me._DispApprvAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DispApprvAssocId")
            End If
        End Set
    End Property
    Private _DispApprvAssocId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set(ByVal value As Integer)
            If (Me._AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                Me._AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property AssocEmpId() As Integer
        Get
            Return Me._AssocEmpId
        End Get
        Set(ByVal value As Integer)
            If (Me._AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                Me._AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocLaborName() As String
        Get
            Return Me._AssocLaborName
        End Get
        Set(ByVal value As String)
            ' Unlike the key setters there is no equality test, so assigning the same text again,
            ' or Nothing over Nothing, still raises both notifications.
            Me.ReportPropertyChanging("AssocLaborName")
            ' Passing True lets Nothing through, matching IsNullable:=True on the attribute; an
            ' empty string is stored as given.
            Me._AssocLaborName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set(ByVal value As String)
            ' VB string inequality treats Nothing and an empty string as equal. On a fresh object
            ' the field is Nothing, so assigning Nothing or an empty string skips this block: the
            ' field stays Nothing and the non-null check below never runs. Only a change to or
            ' from non-empty text gets inside.
            If (Me._AssocFirstName <> value) Then
                Me.ReportPropertyChanging("AssocFirstName")
                ' False makes SetValidValue reject Nothing with a ConstraintException. Example: a
                ' field holding a non-empty name that is set to Nothing passes the guard above,
                ' raises Changing, and then throws here, so the old text stays in the field.
                Me._AssocFirstName = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set(ByVal value As String)
            If (Me._AssocLastName <> value) Then
                Me.ReportPropertyChanging("AssocLastName")
                ' Same rule as AssocFirstName: replacing non-empty text with Nothing gets past the
                ' guard and fails here with a ConstraintException, so the previous value is kept.
                Me._AssocLastName = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocQCInsp() As Nullable(Of Boolean)
        Get
            Return Me._AssocQCInsp
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' For Nullable(Of Boolean), SetValidValue passes the value through, so Nothing, True
            ' and False are each stored as given and remain three distinct states.
            Me.ReportPropertyChanging("AssocQCInsp")
            Me._AssocQCInsp = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocActive() As Nullable(Of Boolean)
        Get
            Return Me._AssocActive
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("AssocActive")
            ' Assigning False over False still raises both notifications, since this setter does
            ' not compare values.
            Me._AssocActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocPhone() As String
        Get
            Return Me._AssocPhone
        End Get
        Set(ByVal value As String)
            ' Phone and extension are separate nullable strings with no format or length check in
            ' this class; any text, Nothing included, is stored.
            Me.ReportPropertyChanging("AssocPhone")
            Me._AssocPhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set(ByVal value As String)
            ' Last column of the type; it follows the same unguarded nullable-string pattern as
            ' AssocPhone.
            Me.ReportPropertyChanging("AssocExt")
            Me._AssocExt = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

#End Region

End Class
