' Defines an Entity Framework entity for the SECTModel type AssocAssignVw that carries only scalar
' properties and no navigation properties. Six properties form its composite entity key, including
' the two required name strings, and the factory takes exactly those six. Key setters skip the
' write when the value is unchanged, while the optional string and Boolean properties raise change
' notifications on every assignment. Each value passes through StructuralObject.SetValidValue,
' which applies the nullability declared on that property.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The entity key is AssocAsgId, AssocAreaComposite, AssocId, AssocEmpId, AssocFirstName and
''' AssocLastName together. Two instances whose six key values match are treated as the same entity
''' by an ObjectContext's identity resolution, whatever their other columns hold.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="AssocAssignVw")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class AssocAssignVw
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new AssocAssignVw object.
    ''' </summary>
    ''' <param name="assocAsgId">Initial value of the AssocAsgId property.</param>
    ''' <param name="assocAreaComposite">Initial value of the AssocAreaComposite property.</param>
    ''' <param name="assocId">Initial value of the AssocId property.</param>
    ''' <param name="assocEmpId">Initial value of the AssocEmpId property.</param>
    ''' <param name="assocFirstName">Initial value of the AssocFirstName property.</param>
    ''' <param name="assocLastName">Initial value of the AssocLastName property.</param>
    Public Shared Function CreateAssocAssignVw(assocAsgId As Int32, assocAreaComposite As Int64, assocId As Int32, assocEmpId As Int32, assocFirstName As String, assocLastName As String) As AssocAssignVw
        ' The required values are exactly the six key properties. Optional strings and flags such
        ' as AssocEmail or AssocActive keep their default Nothing until set.
        Dim newAssocAssignVw As New AssocAssignVw()
        newAssocAssignVw.AssocAsgId = assocAsgId
        newAssocAssignVw.AssocAreaComposite = assocAreaComposite
        newAssocAssignVw.AssocId = assocId
        newAssocAssignVw.AssocEmpId = assocEmpId
        newAssocAssignVw.AssocFirstName = assocFirstName
        newAssocAssignVw.AssocLastName = assocLastName
        Return newAssocAssignVw
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAsgId() As Int32
        Get
            Return _AssocAsgId
        End Get
        Set(value As Int32)
            ' Key setters compare before notifying, so reassigning a loaded key, for example 12
            ' over 12, raises no change events. A different value goes through the
            ' changing/changed pair and the write.
            If (_AssocAsgId <> value) Then
                ReportPropertyChanging("AssocAsgId")
                _AssocAsgId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocAsgId")
            End If
        End Set
    End Property
    Private _AssocAsgId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAreaComposite() As Int64
        Get
            Return _AssocAreaComposite
        End Get
        Set(value As Int64)
            ' This is the Int64 key part, with the same unchanged-value guard as AssocAsgId.
            If (_AssocAreaComposite <> value) Then
                ReportPropertyChanging("AssocAreaComposite")
                _AssocAreaComposite = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocAreaComposite")
            End If
        End Set
    End Property
    Private _AssocAreaComposite As Int64

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocId() As Int32
        Get
            Return _AssocId
        End Get
        Set(value As Int32)
            ' This key part has the same guard, so the three integer key parts behave alike on
            ' equal and differing values.
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocEmpId() As Int32
        Get
            Return _AssocEmpId
        End Get
        Set(value As Int32)
            ' This is the last integer key part, with the same compare-then-notify pattern.
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocLaborName")
            ' True allows Nothing, matching IsNullable:=True. Unlike the key setters there is no
            ' equality check, so assigning an identical string still raises both notifications and
            ' the tracker may record the property as modified.
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(value As String)
            ' The name is part of entity identity, so the guard matters here: assigning the same
            ' text skips both notifications and leaves the field untouched.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                ' False makes this required key part reject Nothing. Once a name is stored,
                ' changing it to Nothing fails the comparison above and then throws here, so the
                ' name can be changed but not cleared.
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocLogin")
            ' Optional string, nullable in the model. It follows the same unguarded
            ' notify-and-write pattern as AssocLaborName.
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String

    ''' <summary>
    ''' This is still a key part even though it comes after non-key properties. Key membership comes
    ''' from the EntityKeyProperty flag, not from where the property sits in the class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(value As String)
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                ' As with AssocFirstName, SetValidValue with False throws if an existing last name
                ' is replaced by Nothing.
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocQCInsp() As Nullable(Of Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocQCInsp")
            ' Three-state flag: Nothing, True and False are each stored as given, with no guard
            ' against equal values.
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocActive() As Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocActive")
            ' Same nullable Boolean handling as AssocQCInsp, kept as a separate flag.
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocPhone")
            ' Phone and extension are separate optional strings; SetValidValue here checks only
            ' nullability, not format or length.
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

    #End Region

End Class
