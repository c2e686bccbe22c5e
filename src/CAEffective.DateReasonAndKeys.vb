' Adds four change-tracked scalar columns to the CAEffective entity: a date, a reason text, and
' CorrActId and CAEffectiveId, the two properties marked as parts of the entity key. Each property
' keeps its value in a private field. Every setter runs one fixed sequence: a partial Changing
' hook, ReportPropertyChanging, the assignment through StructuralObject.SetValidValue,
' ReportPropertyChanged, then a partial Changed hook.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


Partial Public Class CAEffective
    Inherits EntityObject
    
    ''' <summary>
    ''' CAEffective is keyed by CAEffectId (CAEffective.vb) with CorrActId and CAEffectiveId, so the
    ''' same CAEffectiveId may appear under different actions. Date is a value type, so an entity whose date is
    ''' never assigned holds Date's default value, not Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CAEffectiveDate As Date
        Get
            Return Me._CAEffectiveDate
        End Get
        Set
            ' There is no equality test here, so assigning the date the entity already holds still
            ' reports a change and runs both hooks.
            Me.OnCAEffectiveDateChanging(value)
            ' ReportPropertyChanging has to run while the field still holds the old value so the
            ' change tracker can record it; ReportPropertyChanged after the assignment closes the
            ' pair.
            Me.ReportPropertyChanging("CAEffectiveDate")
            Me._CAEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CAEffectiveDate")
            Me.OnCAEffectiveDateChanged
        End Set
    End Property
    ''' <summary>
    ''' The partial Changing and Changed hooks below do nothing unless another declaration of this
    ''' partial class gives them a body; without one, the language removes them and their calls.
    ''' </summary>
    Private _CAEffectiveDate As Date
    Partial Private Sub OnCAEffectiveDateChanging(value As Date)
    End Sub
    Partial Private Sub OnCAEffectiveDateChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CAEffectiveReason As String
        Get
            Return Me._CAEffectiveReason
        End Get
        Set
            Me.OnCAEffectiveReasonChanging(value)
            Me.ReportPropertyChanging("CAEffectiveReason")
            ' The false argument declares the value non-nullable, so assigning Nothing throws a
            ' ConstraintException and the field keeps its previous text.
            Me._CAEffectiveReason = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("CAEffectiveReason")
            Me.OnCAEffectiveReasonChanged
        End Set
    End Property
    Private _CAEffectiveReason As String
    Partial Private Sub OnCAEffectiveReasonChanging(value As String)
    End Sub
    Partial Private Sub OnCAEffectiveReasonChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActId As Integer
        Get
            Return Me._CorrActId
        End Get
        Set
            ' A key set to the value it already has returns here with no notification and no hook
            ' call; for example, a new entity's field is 0, so assigning 0 does nothing.
            If (Me._CorrActId <> value) Then
                Me.OnCorrActIdChanging(value)
                Me.ReportPropertyChanging("CorrActId")
                Me._CorrActId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CorrActId")
                Me.OnCorrActIdChanged
            End If
        End Set
    End Property
    Private _CorrActId As Integer
    Partial Private Sub OnCorrActIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCorrActIdChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CAEffectiveId As Integer
        Get
            Return Me._CAEffectiveId
        End Get
        Set
            If (Me._CAEffectiveId <> value) Then
                Me.OnCAEffectiveIdChanging(value)
                Me.ReportPropertyChanging("CAEffectiveId")
                Me._CAEffectiveId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectiveId")
                Me.OnCAEffectiveIdChanged
            End If
        End Set
    End Property
    Private _CAEffectiveId As Integer
    Partial Private Sub OnCAEffectiveIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCAEffectiveIdChanged
    End Sub
End Class
