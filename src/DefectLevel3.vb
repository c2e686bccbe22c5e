Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Third level, under one DefectLevel2 and over many DefectLevel4 rows. IsReference keeps object
''' identity, so these links serialize without looping.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName := "SE0085VMSModel", Name := "DefectLevel3")> _
<DataContractAttribute(IsReference := True)> _
Public Class DefectLevel3
	Inherits EntityObject

#Region "Factory Method"

	''' <summary>
	''' Create a new DefectLevel3 object.
	''' </summary>
	''' <param name="defectL3Id">Initial value of the DefectL3Id property.</param>
	''' <param name="defectL3Abbrv">Initial value of the DefectL3Abbrv property.</param>
	''' <param name="defectL3Name">Initial value of the DefectL3Name property.</param>
	''' <param name="defectL3Value">Initial value of the DefectL3Value property.</param>
	Public Shared Function CreateDefectLevel3(defectL3Id As Int32, defectL3Abbrv As String, defectL3Name As String, defectL3Value As Byte) As DefectLevel3
		' The parent DefectLevel2 is not set here, and DefectL3Active starts as Nothing. A Nothing
		' abbreviation or name throws a ConstraintException at once.
		Dim newDefectLevel3 As New DefectLevel3()
		newDefectLevel3.DefectL3Id = defectL3Id
		newDefectLevel3.DefectL3Abbrv = defectL3Abbrv
		newDefectLevel3.DefectL3Name = defectL3Name
		newDefectLevel3.DefectL3Value = defectL3Value
		Return newDefectLevel3
	End Function

#End Region
#Region "Primitive Properties"

	''' <summary>
	''' There are no comments for DefectL3Id in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := True, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL3Id() As Int32
		Get
			Return _DefectL3Id
		End Get
		Set
			' Writing the same id changes nothing. A different id on an attached entity is refused
			' by the change tracker.
			If (_DefectL3Id <> value) Then
				ReportPropertyChanging("DefectL3Id")
				_DefectL3Id = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("DefectL3Id")
			End If
		End Set
	End Property
	Private _DefectL3Id As Int32

	''' <summary>
	''' There are no comments for DefectL3Abbrv in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL3Abbrv() As String
		Get
			Return _DefectL3Abbrv
		End Get
		Set
			ReportPropertyChanging("DefectL3Abbrv")
			_DefectL3Abbrv = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL3Abbrv")
		End Set
	End Property
	Private _DefectL3Abbrv As String

	''' <summary>
	''' There are no comments for DefectL3Name in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL3Name() As String
		Get
			Return _DefectL3Name
		End Get
		Set
			ReportPropertyChanging("DefectL3Name")
			_DefectL3Name = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL3Name")
		End Set
	End Property
	Private _DefectL3Name As String

	''' <summary>
	''' There are no comments for DefectL3Value in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL3Value() As Byte
		Get
			Return _DefectL3Value
		End Get
		Set
			' Byte range is 0 to 255. Larger Integer scores must be converted explicitly, and
			' CByte(300) throws an OverflowException.
			ReportPropertyChanging("DefectL3Value")
			_DefectL3Value = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL3Value")
		End Set
	End Property
	Private _DefectL3Value As Byte

	''' <summary>
	''' There are no comments for DefectL3Active in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := True)> _
	<DataMemberAttribute()> _
	Public Property DefectL3Active() As Nullable(Of Boolean)
		Get
			Return _DefectL3Active
		End Get
		Set
			' Nothing counts as unset, not as inactive. No default is applied here.
			ReportPropertyChanging("DefectL3Active")
			_DefectL3Active = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL3Active")
		End Set
	End Property
	Private _DefectL3Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for DefectLevel2 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel3_DefectLevel2", "DefectLevel2")> _
	Public Property DefectLevel2() As DefectLevel2
		Get
			' Nothing when the parent is unset or simply not loaded yet, so check
			' DefectLevel2Reference.IsLoaded before treating it as orphaned.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel2").Value
		End Get
		Set
			' Nothing removes the link. A different DefectLevel2 moves this row under that parent.
			DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel2").Value = value
		End Set
	End Property

	''' <summary>
	''' Raw EntityReference for explicit Load or key access. It is hidden from property grids.
	''' </summary>
	<BrowsableAttribute(False), DataMemberAttribute()> _
	Public Property DefectLevel2Reference() As EntityReference(Of DefectLevel2)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel2")
		End Get
		Set
			' Ignores Nothing. Otherwise it installs a deserialized reference.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
						InitializeRelatedReference(Of DefectLevel2)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel2", value)
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for DefectLevel4 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel4_DefectLevel3", "DefectLevel4")> _
	Public Property DefectLevel4() As EntityCollection(Of DefectLevel4)
		Get
			' Holds only children already loaded or added.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel4")
		End Get
		Set
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel4)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel4", value)
			End If
		End Set
	End Property

#End Region
End Class
