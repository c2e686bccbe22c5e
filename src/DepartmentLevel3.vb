' Holds one row of the level-three department table as an Entity Framework entity: an integer key,
' two required strings, a byte, an optional flag, a link up to one DepartmentLevel2 and a
' collection of DepartmentLevel4 rows below it. Every scalar setter wraps its store between
' ReportPropertyChanging and ReportPropertyChanged, so the object context's change tracker and any
' PropertyChanged listeners see each edit. The navigation properties keep no fields of their own;
' each asks the entity's RelationshipManager for the reference or collection named by the
' relationship string, which keeps both ends of a link in step. CreateDepartmentLevel3 fills the
' required columns in one call.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel3"), Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class DepartmentLevel3
    Inherits EntityObject
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL3Id() As Integer
        Get
            Return _DeptL3Id
        End Get
        Set
            ' The equality guard makes assigning the current key a no-op with no change reported,
            ' so assigning the same key again never reaches the tracker, which refuses key edits
            ' once the entity is tracked.
            If (_DeptL3Id <> value) Then
                ReportPropertyChanging("DeptL3Id")
                _DeptL3Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeptL3Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0, so CreateDepartmentLevel3(0, ...) skips the setter body and raises no
    ''' notifications for the key.
    ''' </summary>
    Private _DeptL3Id As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL3Abbrv() As String
        Get
            Return _DeptL3Abbrv
        End Get
        Set
            ' Unlike the key, this setter reports a change on every assignment, even when the new
            ' text equals the old.
            ReportPropertyChanging("DeptL3Abbrv")
            ' Passing False as the nullable flag makes SetValidValue throw on Nothing, matching
            ' the IsNullable:=false mapping above.
            _DeptL3Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL3Abbrv")
        End Set
    End Property
    Private _DeptL3Abbrv As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL3Name() As String
        Get
            Return _DeptL3Name
        End Get
        Set
            ReportPropertyChanging("DeptL3Name")
            _DeptL3Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL3Name")
        End Set
    End Property
    Private _DeptL3Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL3Value() As Byte
        Get
            Return _DeptL3Value
        End Get
        Set
            ReportPropertyChanging("DeptL3Value")
            ' A Byte holds only 0 to 255, so a wider number from a caller fails at its conversion
            ' to Byte, before this setter runs.
            _DeptL3Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL3Value")
        End Set
    End Property
    Private _DeptL3Value As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL3Active() As Nullable(Of Boolean)
        Get
            Return _DeptL3Active
        End Get
        Set
            ReportPropertyChanging("DeptL3Active")
            ' Nothing is accepted and stored as an empty Nullable, matching IsNullable:=true; the
            ' other scalar columns do not allow this.
            _DeptL3Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL3Active")
        End Set
    End Property
    Private _DeptL3Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel2"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel2() As DepartmentLevel2
        Get
            ' Returns the parent held by the EntityReference, or Nothing when no parent is linked
            ' or it has not been loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel2").Value
        End Get
        Set
            ' Setting Value goes through the RelationshipManager, which updates both ends of
            ' FK_DepartmentLevel3_DepartmentLevel2; assigning Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel2").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel2Reference() As EntityReference(Of DepartmentLevel2)
        Get
            ' Exposes the EntityReference itself, whose Load and EntityKey let callers load the
            ' parent or point at it by key without fetching it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel2")
        End Get
        Set
            ' Nothing is ignored and the existing reference stays; a non-null reference, such as
            ' one rebuilt by data-contract deserialization, is wired in by
            ' InitializeRelatedReference.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel2)("SECTModel.FK_DepartmentLevel3_DepartmentLevel2", "DepartmentLevel2", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel4"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel4() As EntityCollection(Of DepartmentLevel4)
        Get
            ' Child rows whose foreign key points here; XmlIgnore and SoapIgnore keep those
            ' serializers from walking the parent-child cycle, while the data contract with
            ' IsReference set can carry it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel4")
        End Get
        Set
            ' Same null rule as the reference setter: Nothing leaves the current collection in
            ' place.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel4", value)
            End If
        End Set
    End Property

#End Region
#Region "Factory Method"

    '''<summary>
    ''' Create a new DepartmentLevel3 object.
    '''</summary>
    '''<param name="deptL3Id">Initial value of DeptL3Id.</param>
    '''<param name="deptL3Abbrv">Initial value of DeptL3Abbrv.</param>
    '''<param name="deptL3Name">Initial value of DeptL3Name.</param>
    '''<param name="deptL3Value">Initial value of DeptL3Value.</param>
    Public Shared Function CreateDepartmentLevel3(ByVal deptL3Id As Integer, ByVal deptL3Abbrv As String, ByVal deptL3Name As String, ByVal deptL3Value As Byte) As DepartmentLevel3
        ' Values go through the public setters, so each passes SetValidValue and a Nothing
        ' abbreviation or name throws here before any object is returned.
        Dim DepartmentLevel3 As New DepartmentLevel3()
        DepartmentLevel3.DeptL3Id = deptL3Id
        DepartmentLevel3.DeptL3Abbrv = deptL3Abbrv
        DepartmentLevel3.DeptL3Name = deptL3Name
        DepartmentLevel3.DeptL3Value = deptL3Value
        ' DeptL3Active is not a parameter and stays Nothing; the new object belongs to no context
        ' until a caller adds it.
        Return DepartmentLevel3
    End Function

#End Region

End Class
