Option Strict On
Option Explicit On

Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Maps to the CorrectiveActionType entity of SE0085VMSModel. IsReference keeps object identity in
''' WCF, so a type and its CorrectiveActions can point at each other without endless serialization.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName := "SE0085VMSModel", Name := "CorrectiveActionType")> _
<DataContractAttribute(IsReference := True)> _
Public Class CorrectiveActionType
	Inherits EntityObject

#Region "Factory Method"

	''' <summary>
	''' Create a new CorrectiveActionType object.
	''' </summary>
	''' <param name="corrActTypeId">Initial value of the CorrActTypeId property.</param>
	''' <param name="corrActTypeAbbrv">Initial value of the CorrActTypeAbbrv property.</param>
	''' <param name="corrActTypeName">Initial value of the CorrActTypeName property.</param>
	Public Shared Function CreateCorrectiveActionType(corrActTypeId As Int32, corrActTypeAbbrv As String, corrActTypeName As String) As CorrectiveActionType
		' Sets only the columns that cannot be Nothing, and CorrActTypeActive stays Nothing. A
		' Nothing abbreviation or name throws a ConstraintException here rather than at save time.
		Dim newCorrectiveActionType As New CorrectiveActionType()
		newCorrectiveActionType.CorrActTypeId = corrActTypeId
		newCorrectiveActionType.CorrActTypeAbbrv = corrActTypeAbbrv
		newCorrectiveActionType.CorrActTypeName = corrActTypeName
		Return newCorrectiveActionType
	End Function

#End Region
#Region "Primitive Properties"

	''' <summary>
	''' There are no comments for CorrActTypeId in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := True, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property CorrActTypeId() As Int32
		Get
			Return _CorrActTypeId
		End Get
		Set
			' Assigning the current key does nothing. The change tracker refuses a real key change
			' on an attached entity.
			If (_CorrActTypeId <> value) Then
				ReportPropertyChanging("CorrActTypeId")
				_CorrActTypeId = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("CorrActTypeId")
			End If
		End Set
	End Property
	Private _CorrActTypeId As Int32

	''' <summary>
	''' There are no comments for CorrActTypeAbbrv in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property CorrActTypeAbbrv() As String
		Get
			Return _CorrActTypeAbbrv
		End Get
		Set
			' Changing is reported before the field is written and Changed after, so the tracker
			' sees the old value. There is no equality test, so writing the same text still marks
			' the column modified.
			ReportPropertyChanging("CorrActTypeAbbrv")
			_CorrActTypeAbbrv = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("CorrActTypeAbbrv")
		End Set
	End Property
	Private _CorrActTypeAbbrv As String

	''' <summary>
	''' There are no comments for CorrActTypeName in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property CorrActTypeName() As String
		Get
			Return _CorrActTypeName
		End Get
		Set
			ReportPropertyChanging("CorrActTypeName")
			_CorrActTypeName = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("CorrActTypeName")
		End Set
	End Property
	Private _CorrActTypeName As String

	''' <summary>
	''' There are no comments for CorrActTypeActive in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := True)> _
	<DataMemberAttribute()> _
	Public Property CorrActTypeActive() As Nullable(Of Boolean)
		Get
			Return _CorrActTypeActive
		End Get
		Set
			ReportPropertyChanging("CorrActTypeActive")
			_CorrActTypeActive = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CorrActTypeActive")
		End Set
	End Property
	Private _CorrActTypeActive As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for CorrectiveAction in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveAction")> _
	Public Property CorrectiveActions() As EntityCollection(Of CorrectiveAction)
		Get
			' The association and role names must match the model exactly. A mismatch still
			' compiles and fails only at run time.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveAction")
		End Get
		Set
			' Nothing is ignored, which leaves the current collection in place. This path lets a
			' deserializer hand back the collection it built.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveAction", value)
			End If
		End Set
	End Property

#End Region
End Class
