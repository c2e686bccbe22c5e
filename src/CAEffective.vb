' Defines the CAEffective entity, keyed on CAEffectId, with a required byte-array CAEffectRv and
' nullable members including the Date members CAEffectDueDt, CAEffectCompDt and CAEffectUpdatedDt.
' It is the hub of three associations. It holds the collection ends of
' FK_CAEffectAssignedAssocs_CAEffective and FK_CAEffectVerByAssocs_CAEffective, whose reference
' ends are on CAEffectAssignedAssoc and CAEffectVerByAssoc. It also holds a single reference to
' CorrectiveAction through FK_CAEffective_CorrectiveAction. Scalar setters use the EntityObject
' change-tracking pattern, and every link goes through the RelationshipManager, so a link changed
' from either end is visible from the other.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAEffective"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class CAEffective
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Private _CAEffectId As Integer
    
    ''' <summary>
    ''' Starts as Nothing. The property setter rejects Nothing, so once an array is assigned this
    ''' member cannot be cleared.
    ''' </summary>
    Private _CAEffectRv() As Byte
    
    Private _CAEffectDueDt As Global.System.Nullable(Of Date)
    
    Private _CAEffectCompDt As Global.System.Nullable(Of Date)
    
    Private _CAEffectDetails As String
    
    Private _CAEffectCode As Global.System.Nullable(Of Integer)
    
    Private _CAEffectUpdatedLogin As String
    
    Private _CAEffectUpdatedDt As Global.System.Nullable(Of Date)
    
    Private _CAEffectHistory As String
    
    ''' <summary>
    ''' Takes CAEffectId and CAEffectRv only. The other key members and the non-nullable
    ''' CAEffectiveDate and CAEffectiveReason (CAEffective.DateReasonAndKeys.vb) are set by the caller.
    ''' </summary>
    Public Shared Function CreateCAEffective(ByVal cAEffectId As Integer, ByVal cAEffectRv() As Byte) As CAEffective
        ' A Nothing cAEffectRv throws in the CAEffectRv setter, so the factory never returns an
        ' instance with that member unset.
        Dim effective As CAEffective = New CAEffective()
        effective.CAEffectId = cAEffectId
        effective.CAEffectRv = cAEffectRv
        Return effective
    End Function
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property CAEffectId() As Integer
        Get
            Return Me._CAEffectId
        End Get
        Set
            ' Example: a new instance holds 0, so CreateCAEffective(0, rv) raises no key
            ' notifications, while CreateCAEffective(42, rv) raises them once.
            If (Me._CAEffectId <> value) Then
                Me.ReportPropertyChanging("CAEffectId")
                Me._CAEffectId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property CAEffectRv() As Byte()
        Get
            ' The value is read through StructuralObject.GetValidValue rather than by returning
            ' the field itself.
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._CAEffectRv)
        End Get
        Set
            ' There is no equality test before the write. Every assignment, even of the same array
            ' instance, raises both notifications.
            Me.ReportPropertyChanging("CAEffectRv")
            Me._CAEffectRv = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CAEffectRv")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectDueDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._CAEffectDueDt
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectDueDt")
            ' Dates pass through SetValidValue unchanged, Nothing included, so CAEffectDueDt can
            ' be cleared.
            Me._CAEffectDueDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CAEffectDueDt")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectCompDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._CAEffectCompDt
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectCompDt")
            Me._CAEffectCompDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CAEffectCompDt")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectDetails() As String
        Get
            Return Me._CAEffectDetails
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectDetails")
            ' The True flag permits Nothing; an empty string is stored as given.
            Me._CAEffectDetails = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CAEffectDetails")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectCode() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CAEffectCode
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectCode")
            ' CAEffectCode is Nullable(Of Integer), so Nothing and 0 are different stored values.
            Me._CAEffectCode = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CAEffectCode")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectUpdatedLogin() As String
        Get
            Return Me._CAEffectUpdatedLogin
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectUpdatedLogin")
            ' No other setter in this class writes CAEffectUpdatedLogin or CAEffectUpdatedDt, so
            ' callers must set them when they change other members.
            Me._CAEffectUpdatedLogin = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CAEffectUpdatedLogin")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectUpdatedDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._CAEffectUpdatedDt
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectUpdatedDt")
            Me._CAEffectUpdatedDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CAEffectUpdatedDt")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CAEffectHistory() As String
        Get
            Return Me._CAEffectHistory
        End Get
        Set
            Me.ReportPropertyChanging("CAEffectHistory")
            ' Each assignment replaces CAEffectHistory whole; nothing here appends to the existing
            ' text.
            Me._CAEffectHistory = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CAEffectHistory")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffectAssignedAssocs_CAEffective", "CAEffectAssignedAssoc"),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property CAEffectAssignedAssocs() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Global.TELNOVIO.garraVex.CAEffectAssignedAssoc)
        Get
            ' Returns the live EntityCollection for the association. Adding or removing a
            ' CAEffectAssignedAssoc through it also sets or clears that child's CAEffective
            ' reference.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Global.TELNOVIO.garraVex.CAEffectAssignedAssoc)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffectAssignedAssoc")
        End Get
        Set
            ' Nothing is ignored. A non-Nothing collection is handed to
            ' InitializeRelatedCollection to become this entity's collection for the association.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Global.TELNOVIO.garraVex.CAEffectAssignedAssoc)("SE0085VMSModel.FK_CAEffectAssignedAssocs_CAEffective", "CAEffectAssignedAssoc", value)
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffective_CorrectiveAction", "CorrectiveAction"),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property CorrectiveAction() As Global.TELNOVIO.garraVex.CorrectiveAction
        Get
            ' Returns Nothing until the CorrectiveAction is attached or loaded. Unlike the two
            ' collection ends, this end of FK_CAEffective_CorrectiveAction holds at most one
            ' entity.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CorrectiveAction)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CorrectiveAction").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CorrectiveAction)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CorrectiveAction").Value = value
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property CorrectiveActionReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.TELNOVIO.garraVex.CorrectiveAction)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.TELNOVIO.garraVex.CorrectiveAction)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CorrectiveAction")
        End Get
        Set
            ' Applies the same Nothing guard as the collection setters, here to the
            ' CorrectiveAction reference.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.TELNOVIO.garraVex.CorrectiveAction)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CorrectiveAction", value)
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffectVerByAssocs_CAEffective", "CAEffectVerByAssoc"),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property CAEffectVerByAssocs() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Global.TELNOVIO.garraVex.CAEffectVerByAssoc)
        Get
            ' Each collection is resolved separately by the RelationshipManager, so loading
            ' CAEffectVerByAssocs, for example with its Load method, does not load
            ' CAEffectAssignedAssocs.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Global.TELNOVIO.garraVex.CAEffectVerByAssoc)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffectVerByAssoc")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' The relationship and role names passed here must match the navigation attribute
                ' above, or the RelationshipManager cannot find this end.
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Global.TELNOVIO.garraVex.CAEffectVerByAssoc)("SE0085VMSModel.FK_CAEffectVerByAssocs_CAEffective", "CAEffectVerByAssoc", value)
            End If
        End Set
    End Property
End Class
