Option Strict On
Option Explicit On

Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Maps to the top DefectLevel1 entity. IsReference lets it and its DefectLevel2 children refer to
''' each other when serialized without looping.
''' </summary>
<Serializable()> _
<DataContractAttribute(IsReference := True)> _
<EdmEntityTypeAttribute(NamespaceName := "SE0085VMSModel", Name := "DefectLevel1")> _
Public Class DefectLevel1
	Inherits EntityObject

#Region "Factory Method"

	''' <summary>
	''' Create a new DefectLevel1 object.
	''' </summary>
	''' <param name="defectL1Id">Initial value of the DefectL1Id property.</param>
	''' <param name="assemLineId">Initial value of the AssemLineId property.</param>
	''' <param name="defectL1Abbrv">Initial value of the DefectL1Abbrv property.</param>
	''' <param name="defectL1Name">Initial value of the DefectL1Name property.</param>
	''' <param name="defectL1Value">Initial value of the DefectL1Value property.</param>
	Public Shared Function CreateDefectLevel1(defectL1Id As Int32, assemLineId As Int32, defectL1Abbrv As String, defectL1Name As String, defectL1Value As Byte) As DefectLevel1
		' Only the non-nullable columns are taken, so DefectL1Active starts as Nothing.
		' AssemLineId is stored as a plain number, and no assembly line is loaded or checked here.
		Dim newDefectLevel1 As New DefectLevel1()
		newDefectLevel1.DefectL1Id = defectL1Id
		newDefectLevel1.AssemLineId = assemLineId
		newDefectLevel1.DefectL1Abbrv = defectL1Abbrv
		newDefectLevel1.DefectL1Name = defectL1Name
		newDefectLevel1.DefectL1Value = defectL1Value
		Return newDefectLevel1
	End Function

#End Region
#Region "Primitive Properties"

	''' <summary>
	''' There are no comments for DefectL1Id in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := True, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL1Id() As Int32
		Get
			Return _DefectL1Id
		End Get
		Set
			' An equal key is skipped, so re-assigning the same id to an attached entity does not
			' trip the tracker's ban on key changes.
			If (_DefectL1Id <> value) Then
				ReportPropertyChanging("DefectL1Id")
				_DefectL1Id = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("DefectL1Id")
			End If
		End Set
	End Property
	Private _DefectL1Id As Int32

	''' <summary>
	''' There are no comments for AssemLineId in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property AssemLineId() As Int32
		Get
			Return _AssemLineId
		End Get
		Set
			' No equality test, so every assignment marks the column modified, even an unchanged
			' line id.
			ReportPropertyChanging("AssemLineId")
			_AssemLineId = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AssemLineId")
		End Set
	End Property
	Private _AssemLineId As Int32

	''' <summary>
	''' There are no comments for DefectL1Abbrv in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL1Abbrv() As String
		Get
			Return _DefectL1Abbrv
		End Get
		Set
			ReportPropertyChanging("DefectL1Abbrv")
			' SetValidValue with False rejects Nothing with a ConstraintException. An empty string
			' passes.
			_DefectL1Abbrv = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL1Abbrv")
		End Set
	End Property
	Private _DefectL1Abbrv As String

	''' <summary>
	''' There are no comments for DefectL1Name in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL1Name() As String
		Get
			Return _DefectL1Name
		End Get
		Set
			ReportPropertyChanging("DefectL1Name")
			_DefectL1Name = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL1Name")
		End Set
	End Property
	Private _DefectL1Name As String

	''' <summary>
	''' There are no comments for DefectL1Value in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL1Value() As Byte
		Get
			Return _DefectL1Value
		End Get
		Set
			' Byte keeps the score within 0 to 255. Under Option Strict an Integer needs CByte,
			' and CByte(256) throws an OverflowException instead of wrapping.
			ReportPropertyChanging("DefectL1Value")
			_DefectL1Value = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL1Value")
		End Set
	End Property
	Private _DefectL1Value As Byte

	''' <summary>
	''' There are no comments for DefectL1Active in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := True)> _
	<DataMemberAttribute()> _
	Public Property DefectL1Active() As Nullable(Of Boolean)
		Get
			Return _DefectL1Active
		End Get
		Set
			' Nothing means the flag is unset. A test for True and a test for False both pass over
			' such a row.
			ReportPropertyChanging("DefectL1Active")
			_DefectL1Active = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL1Active")
		End Set
	End Property
	Private _DefectL1Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for DefectLevel2 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel2_DefectLevel1", "DefectLevel2")> _
	Public Property DefectLevel2() As EntityCollection(Of DefectLevel2)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel2")
		End Get
		Set
			' A Nothing collection is ignored. Children already attached are kept.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel2", value)
			End If
		End Set
	End Property

#End Region
End Class
