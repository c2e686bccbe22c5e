Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Middle level with one DefectLevel1 parent and many DefectLevel3 children. IsReference keeps both
''' directions of these links from recursing in WCF.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName := "SE0085VMSModel", Name := "DefectLevel2")> _
<DataContractAttribute(IsReference := True)> _
Public Class DefectLevel2
	Inherits EntityObject

#Region "Factory Method"

	''' <summary>
	''' Create a new DefectLevel2 object.
	''' </summary>
	''' <param name="defectL2Id">Initial value of the DefectL2Id property.</param>
	''' <param name="defectL2Abbrv">Initial value of the DefectL2Abbrv property.</param>
	''' <param name="defectL2Name">Initial value of the DefectL2Name property.</param>
	''' <param name="defectL2Value">Initial value of the DefectL2Value property.</param>
	Public Shared Function CreateDefectLevel2(defectL2Id As Int32, defectL2Abbrv As String, defectL2Name As String, defectL2Value As Byte) As DefectLevel2
		' The parent is not a parameter. Link it through DefectLevel1 or DefectLevel1Reference
		' after creating the object.
		Dim newDefectLevel2 As New DefectLevel2()
		newDefectLevel2.DefectL2Id = defectL2Id
		newDefectLevel2.DefectL2Abbrv = defectL2Abbrv
		newDefectLevel2.DefectL2Name = defectL2Name
		newDefectLevel2.DefectL2Value = defectL2Value
		Return newDefectLevel2
	End Function

#End Region
#Region "Primitive Properties"

	''' <summary>
	''' There are no comments for DefectL2Id in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := True, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL2Id() As Int32
		Get
			Return _DefectL2Id
		End Get
		Set
			' An equal id is a no-op. Any other value is refused by the tracker once the entity is
			' attached.
			If (_DefectL2Id <> value) Then
				ReportPropertyChanging("DefectL2Id")
				_DefectL2Id = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("DefectL2Id")
			End If
		End Set
	End Property
	Private _DefectL2Id As Int32

	''' <summary>
	''' There are no comments for DefectL2Abbrv in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL2Abbrv() As String
		Get
			Return _DefectL2Abbrv
		End Get
		Set
			ReportPropertyChanging("DefectL2Abbrv")
			_DefectL2Abbrv = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL2Abbrv")
		End Set
	End Property
	Private _DefectL2Abbrv As String

	''' <summary>
	''' There are no comments for DefectL2Name in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL2Name() As String
		Get
			Return _DefectL2Name
		End Get
		Set
			ReportPropertyChanging("DefectL2Name")
			_DefectL2Name = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("DefectL2Name")
		End Set
	End Property
	Private _DefectL2Name As String

	''' <summary>
	''' There are no comments for DefectL2Value in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := False)> _
	<DataMemberAttribute()> _
	Public Property DefectL2Value() As Byte
		Get
			Return _DefectL2Value
		End Get
		Set
			' Score is a Byte, 0 to 255. Under Option Strict a wider value needs CByte, which
			' throws an OverflowException above 255.
			ReportPropertyChanging("DefectL2Value")
			_DefectL2Value = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL2Value")
		End Set
	End Property
	Private _DefectL2Value As Byte

	''' <summary>
	''' There are no comments for DefectL2Active in the schema.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := True)> _
	<DataMemberAttribute()> _
	Public Property DefectL2Active() As Nullable(Of Boolean)
		Get
			Return _DefectL2Active
		End Get
		Set
			' Nothing is allowed here and differs from False. Code filtering on active rows must
			' decide how to treat it.
			ReportPropertyChanging("DefectL2Active")
			_DefectL2Active = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DefectL2Active")
		End Set
	End Property
	Private _DefectL2Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for DefectLevel1 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel2_DefectLevel1", "DefectLevel1")> _
	Public Property DefectLevel1() As DefectLevel1
		Get
			' Returns Nothing both when there is no parent and when the parent has not been
			' loaded.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel1)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel1").Value
		End Get
		Set
			' Nothing removes the link. Another DefectLevel1 moves this row under it, and
			' relationship fixup takes it out of the old parent's DefectLevel2 collection.
			DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel1)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel1").Value = value
		End Set
	End Property

	''' <summary>
	''' Exposes the EntityReference itself for Load and EntityKey use. Browsable(False) hides it
	''' from designers and property grids.
	''' </summary>
	<BrowsableAttribute(False), DataMemberAttribute()> _
	Public Property DefectLevel1Reference() As EntityReference(Of DefectLevel1)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
					GetRelatedReference(Of DefectLevel1)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel1")
		End Get
		Set
			' Nothing is ignored. A non-Nothing value lets a deserializer install the reference it
			' built.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager. _
						InitializeRelatedReference(Of DefectLevel1)("SE0085VMSModel.FK_DefectLevel2_DefectLevel1", "DefectLevel1", value)
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for DefectLevel3 in the schema.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
	<EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DefectLevel3_DefectLevel2", "DefectLevel3")> _
	Public Property DefectLevel3() As EntityCollection(Of DefectLevel3)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel3")
		End Get
		Set
			' Same association names as in DefectLevel3. Both sides must change together if the
			' model is renamed.
			If (Not value Is Nothing) Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DefectLevel3)("SE0085VMSModel.FK_DefectLevel3_DefectLevel2", "DefectLevel3", value)
			End If
		End Set
	End Property

#End Region
End Class
