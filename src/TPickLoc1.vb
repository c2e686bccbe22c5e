' Defines a pick-location row as an Entity Framework entity that the object context can track,
' persist and serialize. Each scalar setter wraps its assignment between ReportPropertyChanging
' and ReportPropertyChanged, so the change tracker sees the old and new value. The three
' navigation properties hand all relationship state to the entity's RelationshipManager and keep
' no fields of their own. The TPickType link uses the same association name as
' TPickType.TPickLoc1, so both sides show one relationship.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The attributes map the class to the TPickLoc1 type in SECTModel and allow binary and
''' data-contract serialization. IsReference keeps shared objects and the cycle through
''' TPickType.TPickLoc1 from being written twice.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="TPickLoc1")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class TPickLoc1
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TPickLoc1 object.
    '''</summary>
    '''<param name="tPkLoc1Id">Initial value of the TPkLoc1Id property.</param>
    '''<param name="location">Initial value of the Location property.</param>
    Public Shared Function CreateTPickLoc1(ByVal tPkLoc1Id As Int32, ByVal location As String) As TPickLoc1
        ' Only the two non-nullable members are set here, so a new entity can pass validation
        ' before it is added to a context. GroupNum and SpNotes stay Nothing, and a Nothing
        ' location makes the Location setter throw.
        Dim pickLoc As New TPickLoc1()
        pickLoc.TPkLoc1Id = tPkLoc1Id
        pickLoc.Location = location
        Return pickLoc
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property TPkLoc1Id() As Int32
        Get
            Return _TPkLoc1Id
        End Get
        Set
            ' Assigning the same key again is skipped. This avoids reporting a key change, which
            ' the change tracker rejects for an attached entity.
            If (_TPkLoc1Id <> value) Then
                ReportPropertyChanging("TPkLoc1Id")
                _TPkLoc1Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("TPkLoc1Id")
            End If
        End Set
    End Property
    Private _TPkLoc1Id As Int32
    
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()>  _
    Public Property GroupNum() As Nullable(Of Int32)
        Get
            Return _GroupNum
        End Get
        Set
            ' Unlike the key, this setter has no equality check, so assigning the current value
            ' still raises both change notifications.
            ReportPropertyChanging("GroupNum")
            _GroupNum = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GroupNum")
        End Set
    End Property
    Private _GroupNum As Nullable(Of Int32)
    
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            ReportPropertyChanging("Location")
            ' The false argument marks the value as not nullable, so assigning Nothing throws
            ' instead of storing an empty location.
            _Location = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()>  _
    Public Property SpNotes() As String
        Get
            Return _SpNotes
        End Get
        Set
            ReportPropertyChanging("SpNotes")
            ' The true argument lets Nothing through, matching the nullable column.
            _SpNotes = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SpNotes")
        End Set
    End Property
    Private _SpNotes As String

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlSerializer skips the related object, but DataContract serialization still includes it.
    ''' </summary>
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_AssyParts", "AssyPart")>  _
    Public Property AssyPart() As AssyPart
        Get
            ' Value is Nothing when no AssyPart is attached or loaded for this row, so callers
            ' must check it before use.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_TPickLoc1_AssyParts", "AssyPart").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_TPickLoc1_AssyParts", "AssyPart").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()>  _
    Public Property AssyPartReference() As EntityReference(Of AssyPart)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_TPickLoc1_AssyParts", "AssyPart")
        End Get
        Set
            ' Nothing is ignored, so the reference object that the relationship manager created is
            ' never replaced by an empty one, for example during deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssyPart)("SECTModel.FK_TPickLoc1_AssyParts", "AssyPart", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_PartType", "PartType")>  _
    Public Property PartType() As PartType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_TPickLoc1_PartType", "PartType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_TPickLoc1_PartType", "PartType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()>  _
    Public Property PartTypeReference() As EntityReference(Of PartType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartType)("SECTModel.FK_TPickLoc1_PartType", "PartType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PartType)("SECTModel.FK_TPickLoc1_PartType", "PartType", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this reference also adds or removes the row in the TPickType.TPickLoc1 collection,
    ''' because both use the same association.
    ''' </summary>
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_TPickLoc1_TPickType", "TPickType")>  _
    Public Property TPickType() As TPickType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TPickType)("SECTModel.FK_TPickLoc1_TPickType", "TPickType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TPickType)("SECTModel.FK_TPickLoc1_TPickType", "TPickType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()>  _
    Public Property TPickTypeReference() As EntityReference(Of TPickType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TPickType)("SECTModel.FK_TPickLoc1_TPickType", "TPickType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TPickType)("SECTModel.FK_TPickLoc1_TPickType", "TPickType", value)
            End If
        End Set
    End Property

    #End Region

End Class
