' Maps the SE0085VMSModel entity type DispCorrByAssocVw, which has the same associate columns as
' DispApprAssocVw but is tied to a DispCorrAssocId instead of a DispApprvAssocId. The entity key
' spans six non-nullable members: NonConfId, DispCorrAssocId, AssocId, AssocEmpId, AssocFirstName
' and AssocLastName. Two rows that differ only in a name therefore count as separate entities. The
' factory fills exactly those six through the setters and leaves the eight nullable columns at
' Nothing. Every setter brackets its field write with ReportPropertyChanging and
' ReportPropertyChanged.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DispCorrByAssocVw")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class DispCorrByAssocVw
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new DispCorrByAssocVw object.
    ''' </summary>
    ''' <param name="nonConfId">Initial value of the NonConfId property.</param>
    ''' <param name="dispCorrAssocId">Initial value of the DispCorrAssocId property.</param>
    ''' <param name="assocId">Initial value of the AssocId property.</param>
    ''' <param name="assocEmpId">Initial value of the AssocEmpId property.</param>
    ''' <param name="assocFirstName">Initial value of the AssocFirstName property.</param>
    ''' <param name="assocLastName">Initial value of the AssocLastName property.</param>
    Public Shared Function CreateDispCorrByAssocVw(nonConfId As Integer, dispCorrAssocId As Integer, assocId As Integer, assocEmpId As Integer, assocFirstName As String, assocLastName As String) As DispCorrByAssocVw
        ' The order of the assignments below does not matter, because no setter reads another
        ' property. Example: passing assocFirstName as Nothing keeps the field Nothing without a
        ' ConstraintException. The string guard compares Nothing with Nothing, finds them equal,
        ' and never reaches the non-null check.
        Dim newDispCorrByAssocVw As New DispCorrByAssocVw

        newDispCorrByAssocVw.NonConfId = nonConfId
        newDispCorrByAssocVw.DispCorrAssocId = dispCorrAssocId
        newDispCorrByAssocVw.AssocId = assocId
        newDispCorrByAssocVw.AssocEmpId = assocEmpId
        newDispCorrByAssocVw.AssocFirstName = assocFirstName
        newDispCorrByAssocVw.AssocLastName = assocLastName

        Return newDispCorrByAssocVw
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
            ' Key guard: reassigning the current value, for example 12 over 12, does nothing. No
            ' notification then reaches a tracker that would reject a key change on an attached
            ' entity.
            If (Me._NonConfId <> value) Then
                ' Changing is raised before the write and Changed after it. With the order
                ' reversed, the tracker would see the new value where it expects the old one.
                ReportPropertyChanging("NonConfId")
                ' SetValidValue returns an Integer unchanged; no range check happens here.
                Me._NonConfId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly, rather than through NonConfId, bypasses both notifications and
    ''' leaves the tracker unaware of the change.
    ''' </summary>
    Private _NonConfId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property DispCorrAssocId() As Integer
        Get
            Return Me._DispCorrAssocId
        End Get
        Set(ByVal value As Integer)
            If (Me._DispCorrAssocId <> value) Then
                ReportPropertyChanging("DispCorrAssocId")
                Me._DispCorrAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DispCorrAssocId")
            End If
        End Set
    End Property
    Private _DispCorrAssocId As Integer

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
            ' AssocId and AssocEmpId are separate key members: two rows with the same AssocId but
            ' different AssocEmpId are distinct entities to the framework.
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
            ' No guard on this nullable column: every assignment, including an unchanged one,
            ' raises both notifications.
            Me.ReportPropertyChanging("AssocLaborName")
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
            ' Because Nothing and an empty string compare equal in VB, assigning an empty string
            ' to a field holding Nothing raises nothing and keeps Nothing. The reverse also raises
            ' nothing and keeps the empty string.
            If (Me._AssocFirstName <> value) Then
                Me.ReportPropertyChanging("AssocFirstName")
                ' False forbids Nothing. Moving from non-empty text to Nothing gets past the guard
                ' and throws a ConstraintException here, and the field keeps its previous text.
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
            ' Stored as free text with Nothing allowed; this class applies no length or format
            ' check.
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
                ' As with the first name, this key string cannot be changed to Nothing once it
                ' holds text.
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
            ' Any string, Nothing included, is accepted; no address format is checked here.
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
            Me.ReportPropertyChanging("AssocQCInsp")
            ' Nullable(Of Boolean) keeps three states: Nothing, True and False are each stored
            ' unchanged.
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
            ' Assigning False over False still reports a change, since this setter compares
            ' nothing.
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
            Me.ReportPropertyChanging("AssocExt")
            ' Last column of the type; like AssocPhone it accepts any string, Nothing included.
            Me._AssocExt = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

#End Region

End Class
