' Maps one row of the OEWorkcell entity set as an Entity Framework object. The row holds an
' integer key, an assembly line id, name and description text, an order number, a byte value and
' an optional active flag. Every setter wraps the store in ReportPropertyChanging and
' ReportPropertyChanged on the base EntityObject, so a context tracking the object records the
' edit. The key setter alone skips the notifications when the value is unchanged. No navigation
' properties are declared in this class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="OEWorkcell"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class OEWorkcell
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new OEWorkcell object.
    '''</summary>
    '''<param name="oEWCId">Initial value of the OEWCId property.</param>
    '''<param name="assemblyLineId">Initial value of the AssemblyLineId property.</param>
    '''<param name="oEWCName">Initial value of the OEWCName property.</param>
    '''<param name="oEWCDesc">Initial value of the OEWCDesc property.</param>
    '''<param name="oEWCOrder">Initial value of the OEWCOrder property.</param>
    '''<param name="oEWCValue">Initial value of the OEWCValue property.</param>
    Public Shared Function CreateOEWorkcell(ByVal oEWCId As Integer, ByVal assemblyLineId As Integer, ByVal oEWCName As String, ByVal oEWCDesc As String, ByVal oEWCOrder As Integer, ByVal oEWCValue As Byte) As OEWorkcell
        ' Fills only the six non-nullable properties, through their setters, and leaves OEWCActive
        ' as Nothing. Passing Nothing for oEWCName or oEWCDesc makes SetValidValue throw, so the
        ' factory fails rather than returning a half-filled object.
        Dim oEWorkcell As New OEWorkcell()
        oEWorkcell.OEWCId = oEWCId
        oEWorkcell.AssemblyLineId = assemblyLineId
        oEWorkcell.OEWCName = oEWCName
        oEWorkcell.OEWCDesc = oEWCDesc
        oEWorkcell.OEWCOrder = oEWCOrder
        oEWorkcell.OEWCValue = oEWCValue
        Return oEWorkcell
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OEWCId() As Integer
        Get
            Return Me._OEWCId
        End Get
        Set(ByVal value As Integer)
            ' Assigning the current key again is skipped entirely, so no change is reported for an
            ' unchanged key. For example, 9 over 9 does nothing, while 10 over 9 reports and
            ' stores.
            If (Me._OEWCId <> value) Then
                Me.ReportPropertyChanging("OEWCId")
                Me._OEWCId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OEWCId")
            End If
        End Set
    End Property
    Private _OEWCId As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemblyLineId() As Integer
        Get
            Return Me._AssemblyLineId
        End Get
        Set(ByVal value As Integer)
            ' Non-key setters report a change on every assignment, even when the value is the
            ' same.
            Me.ReportPropertyChanging("AssemblyLineId")
            Me._AssemblyLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemblyLineId")
        End Set
    End Property
    Private _AssemblyLineId As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OEWCName() As String
        Get
            Return Me._OEWCName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OEWCName")
            ' The false argument marks the string as non-nullable, so SetValidValue throws on
            ' Nothing. ReportPropertyChanging has already been raised by then, but the field keeps
            ' its old value.
            Me._OEWCName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OEWCName")
        End Set
    End Property
    Private _OEWCName As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OEWCDesc() As String
        Get
            Return Me._OEWCDesc
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OEWCDesc")
            ' Same non-nullable rule as OEWCName: a Nothing description is rejected before the
            ' field changes.
            Me._OEWCDesc = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OEWCDesc")
        End Set
    End Property
    Private _OEWCDesc As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OEWCOrder() As Integer
        Get
            Return Me._OEWCOrder
        End Get
        Set(ByVal value As Integer)
            ' A plain Integer with no range check here, so zero and negative order values are
            ' stored as given.
            Me.ReportPropertyChanging("OEWCOrder")
            Me._OEWCOrder = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OEWCOrder")
        End Set
    End Property
    Private _OEWCOrder As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OEWCValue() As Byte
        Get
            Return Me._OEWCValue
        End Get
        Set(ByVal value As Byte)
            ' Byte limits the value to 0 through 255. With Option Strict Off, assigning an Integer
            ' such as 300 compiles but throws an OverflowException at the conversion, before this
            ' setter runs.
            Me.ReportPropertyChanging("OEWCValue")
            Me._OEWCValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OEWCValue")
        End Set
    End Property
    Private _OEWCValue As Byte

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OEWCActive() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._OEWCActive
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ' Nullable, so three states are kept: True, False and Nothing. SetValidValue passes
            ' Nothing through unchanged.
            Me.ReportPropertyChanging("OEWCActive")
            Me._OEWCActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OEWCActive")
        End Set
    End Property
    Private _OEWCActive As Global.System.Nullable(Of Boolean)

#End Region

End Class
