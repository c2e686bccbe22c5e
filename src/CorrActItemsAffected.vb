' Defines the CorrActItemsAffected entity: an integer key, a part name, a description and a link
' to one CorrectiveAction. The shared factory fills the three required columns through their
' setters, so each value gets the same tracking and validation as any later assignment. Scalar
' values live in private fields. The link has no field: both navigation properties reach it
' through the entity's RelationshipManager under one relationship name.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CorrActItemsAffected")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class CorrActItemsAffected
    Inherits EntityObject
    
    ''' <summary>
    ''' Builds a detached entity by assigning the key first, then the two strings. Because the
    ''' string setters reject Nothing, passing Nothing for the name or the description throws and no
    ''' entity is returned. Passing 0 as the id leaves the key setter silent, since a new instance
    ''' already holds 0.
    ''' </summary>
    Public Shared Function CreateCorrActItemsAffected(ByVal caItemAffectedId As Integer, ByVal caItemAffectedPartNm As String, ByVal caItemAffectedDesc As String) As CorrActItemsAffected
        Dim item As CorrActItemsAffected = New CorrActItemsAffected
        item.CaItemAffectedId = caItemAffectedId
        item.CaItemAffectedPartNm = caItemAffectedPartNm
        item.CaItemAffectedDesc = caItemAffectedDesc
        Return item
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CaItemAffectedId As Integer
        Get
            Return Me._CaItemAffectedId
        End Get
        Set
            If (Me._CaItemAffectedId <> value) Then
                Me.OnCaItemAffectedIdChanging(value)
                Me.ReportPropertyChanging("CaItemAffectedId")
                Me._CaItemAffectedId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CaItemAffectedId")
                Me.OnCaItemAffectedIdChanged
            End If
        End Set
    End Property
    Private _CaItemAffectedId As Integer
    Partial Private Sub OnCaItemAffectedIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCaItemAffectedIdChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CaItemAffectedPartNm As String
        Get
            Return Me._CaItemAffectedPartNm
        End Get
        Set
            Me.OnCaItemAffectedPartNmChanging(value)
            Me.ReportPropertyChanging("CaItemAffectedPartNm")
            ' With false as the nullability argument, SetValidValue throws a ConstraintException
            ' on Nothing, which enforces the IsNullable:=false in the attribute above.
            Me._CaItemAffectedPartNm = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("CaItemAffectedPartNm")
            Me.OnCaItemAffectedPartNmChanged
        End Set
    End Property
    Private _CaItemAffectedPartNm As String
    Partial Private Sub OnCaItemAffectedPartNmChanging(value As String)
    End Sub
    Partial Private Sub OnCaItemAffectedPartNmChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CaItemAffectedDesc As String
        Get
            Return Me._CaItemAffectedDesc
        End Get
        Set
            Me.OnCaItemAffectedDescChanging(value)
            Me.ReportPropertyChanging("CaItemAffectedDesc")
            Me._CaItemAffectedDesc = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("CaItemAffectedDesc")
            Me.OnCaItemAffectedDescChanged
        End Set
    End Property
    Private _CaItemAffectedDesc As String
    Partial Private Sub OnCaItemAffectedDescChanging(value As String)
    End Sub
    Partial Private Sub OnCaItemAffectedDescChanged
    End Sub
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this link out of XML and SOAP serialization. DataMember keeps
    ''' it in data-contract serialization, where the class's IsReference setting lets shared and
    ''' circular references be written once.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrActItemsAffected_CorrectiveAction", "CorrectiveAction")>  _
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveAction As CorrectiveAction
        Get
            ' Looks up the reference by qualified relationship name and target role on every call
            ' and returns its Value. These strings must stay identical to those in the reference
            ' property below, or the two properties would address different relationships.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrectiveAction").Value
        End Get
        Set
            ' Assigning an entity relates the two; assigning Nothing clears the link from this
            ' side.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrectiveAction").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionReference As EntityReference(Of CorrectiveAction)
        Get
            ' Returns the EntityReference itself, which gives callers its Load and IsLoaded
            ' members that the Value-only property above does not expose.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrectiveAction")
        End Get
        Set
            ' Nothing is ignored, so the current reference stays in place; any other value is
            ' bound to this entity through InitializeRelatedReference instead of being assigned
            ' directly.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrectiveAction", value)
            End If
        End Set
    End Property
End Class
