Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Lowest level of the classification shown, under one DefectLevel3, with a DefectLevel5 collection
''' of its own. IsReference lets parent and child refer to each other in WCF.
''' </summary>
<Serializable()> _
<DataContractAttribute(IsReference := True)> _
<EdmEntityTypeAttribute(NamespaceName := "SE0085VMSModel", Name := "DefectLevel4")> _
Public Class DefectLevel4
	Inherits EntityObject

#Region "Factory Method"

	''' <summary>
	''' Create a new DefectLevel4 object.
	''' </summary>
	''' <param name="defectL4Id">Initial value of the DefectL4Id property.</param>
	''' <param name="defectL4Abbrv">Initial value of the DefectL4Abbrv property.</param>
	''' <param name="defectL4Name">Initial value of the DefectL4Name property.</param>
	''' <param name="defectL4Value">Initial value of the DefectL4Value property.</param>
	Public Shared Function CreateDefectLevel4(defectL4Id As Int32, defectL4Abbrv As String, defectL4Name As String, defectL4Value As Byte) As DefectLevel4
		' Only required columns are set. DefectL4Active stays Nothing, and the DefectLevel3 parent
		' must be linked separately.
		Dim newDefectLevel4 As New DefectLevel4()
		newDefectLevel4.DefectL4Id = defectL4Id
		newDefectLevel4.DefectL4Abbrv = defectL4Abbrv
		newDefectLevel4.DefectL4Name = defectL4Name
		newDefectLevel4.DefectL4Value = defectL4Value
		Return newDefectLevel4
	End Function

#End Region
#Region "Primitive Properties"

	''' <summary>
	''' There are no comments for DefectL4Id in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := True, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL4Id() As Int32
		Get
			Return _DefectL4Id
		End Get
		Set
			' The guard skips an unchanged key. Without it, even the same value would reach the
			' tracker, which rejects key edits on attached entities.
			If (_DefectL4Id <> value) Then
				ReportPropertyChanging("DefectL4Id")
				_DefectL4Id = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("DefectL4Id")
			End If
		End Set
	End Property
	Private _DefectL4Id As Int32

	''' <summary>
	''' There are no comments for DefectL4Abbrv in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL4Abbrv() As String
		Get
			Return _DefectL4Abbrv
		End Get
		Set
			ReportPropertyChanging("DefectL4Abbrv")
			_DefectL4Abbrv = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL4Abbrv")
		End Set
	End Property
	Private _DefectL4Abbrv As String

	''' <summary>
	''' There are no comments for DefectL4Name in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL4Name() As String
		Get
			Return _DefectL4Name
		End Get
		Set
			ReportPropertyChanging("DefectL4Name")
			_DefectL4Name = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL4Name")
		End Set
	End Property
	Private _DefectL4Name As String

	''' <summary>
	''' There are no comments for DefectL4Value in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL4Value() As Byte
		Get
			Return _DefectL4Value
		End Get
		Set
			' Score fits in a Byte, 0 to 255. Under Option Strict an Integer must pass through
			' CByte, which throws an OverflowException at 256 or more.
			ReportPropertyChanging("DefectL4Value")
			_DefectL4Value = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL4Value")
		End Set
	End Property
	Private _DefectL4Value As Byte

	''' <summary>
	''' There are no comments for DefectL4Active in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := True)> _
	<DataMemberAttribute()> _
	Public Property DefectL4Active() As Nullable(Of Boolean)
		Get
			Return _DefectL4Active
		End Get
		Set
			' Nullable flag. Nothing stays distinct from False when saved and read back.
			ReportPropertyChanging("DefectL4Active")
			_DefectL4Active = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL4Active")
		End Set
	End Property
	Private _DefectL4Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for DefectLevel3 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel4_DefectLevel3", "DefectLevel3")> _
	Public Property DefectLevel3() As DefectLevel3
		Get
			' Nothing if the parent link is absent or has not been loaded.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel3").Value
		End Get
		Set
			' Assigning Nothing detaches this row from its DefectLevel3. Assigning another one
			' re-parents it.
			DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel3").Value = value
		End Set
	End Property

	''' <summary>
	''' Reference object for Load and EntityKey work. It is kept off designer surfaces.
	''' </summary>
	<DataMemberAttribute(), BrowsableAttribute(False)> _
	Public Property DefectLevel3Reference() As EntityReference(Of DefectLevel3)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel3")
		End Get
		Set
			' Nothing is ignored, so an existing reference is never cleared through this setter.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
						InitializeRelatedReference(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel4_DefectLevel3", "DefectLevel3", value)
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for DefectLevel5 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel5_DefectLevel4", "DefectLevel5")> _
	Public Property DefectLevel5() As EntityCollection(Of DefectLevel5)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel5")
		End Get
		Set
			' Nothing is ignored. A non-Nothing value lets a deserializer install its built
			' collection.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel5)("SE0085VMSModel.FK_DefectLevel5_DefectLevel4", "DefectLevel5", value)
			End If
		End Set
	End Property

#End Region
End Class
