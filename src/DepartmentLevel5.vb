' Represents one row of the level-five department table as an Entity Framework entity, linked
' upward to one DepartmentLevel4 and downward to many DepartmentLevel6 rows. Each scalar column
' has a backing field and a setter that notifies before and after the store, letting the object
' context track modifications and bound controls refresh. Relationships are resolved on each
' access through the RelationshipManager using the relationship name and target role, and the
' setters for the raw reference and collection exist so a deserializer can hand those objects
' back. CreateDepartmentLevel5 returns a detached object with its four required columns set.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel5"), Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class DepartmentLevel5
    Inherits EntityObject
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL5Id() As Integer
        Get
            Return _DeptL5Id
        End Get
        Set
            ' Only a different key is stored and reported; equal values leave the entity and its
            ' tracker untouched, since tracked entities may not change their key.
            If (_DeptL5Id <> value) Then
                ReportPropertyChanging("DeptL5Id")
                _DeptL5Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeptL5Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until set; CreateDepartmentLevel5(7, ...) changes it from 0 to 7 and reports both
    ''' events.
    ''' </summary>
    Private _DeptL5Id As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL5Abbrv() As String
        Get
            Return _DeptL5Abbrv
        End Get
        Set
            ' No equality check here: every assignment raises the changing and changed events.
            ReportPropertyChanging("DeptL5Abbrv")
            ' False tells SetValidValue the column is not nullable, so Nothing throws instead of
            ' being stored.
            _DeptL5Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL5Abbrv")
        End Set
    End Property
    Private _DeptL5Abbrv As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL5Name() As String
        Get
            Return _DeptL5Name
        End Get
        Set
            ReportPropertyChanging("DeptL5Name")
            _DeptL5Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL5Name")
        End Set
    End Property
    Private _DeptL5Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL5Value() As Byte
        Get
            Return _DeptL5Value
        End Get
        Set
            ReportPropertyChanging("DeptL5Value")
            ' The value is always within 0 to 255 because the property type is Byte.
            _DeptL5Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL5Value")
        End Set
    End Property
    Private _DeptL5Value As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL5Active() As Nullable(Of Boolean)
        Get
            Return _DeptL5Active
        End Get
        Set
            ReportPropertyChanging("DeptL5Active")
            ' Nothing is a legal value here, matching IsNullable:=true on this column alone.
            _DeptL5Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL5Active")
        End Set
    End Property
    Private _DeptL5Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel4"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel4() As DepartmentLevel4
        Get
            ' Gets the parent through the reference's Value, which is Nothing until a parent is
            ' linked or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel4").Value
        End Get
        Set
            ' Setting a parent, or Nothing to unlink, goes through the RelationshipManager so both
            ' sides of FK_DepartmentLevel5_DepartmentLevel4 agree.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel4").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel4Reference() As EntityReference(Of DepartmentLevel4)
        Get
            ' Returns the reference wrapper, giving access to Load and EntityKey without touching
            ' the parent object.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel4")
        End Get
        Set
            ' Ignores Nothing; a supplied reference is taken over by InitializeRelatedReference
            ' for this relationship and role.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel4)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel4", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel6"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel6() As EntityCollection(Of DepartmentLevel6)
        Get
            ' Children pointing at this row; hidden from XML and SOAP serialization to avoid the
            ' parent-child loop.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel6")
        End Get
        Set
            ' Nothing leaves the collection unchanged; otherwise the given collection is adopted
            ' as this end of the relationship.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel6", value)
            End If
        End Set
    End Property

#End Region
#Region "Factory Method"

    '''<summary>
    ''' Create a new DepartmentLevel5 object.
    '''</summary>
    '''<param name="deptL5Id">Initial value of DeptL5Id.</param>
    '''<param name="deptL5Abbrv">Initial value of DeptL5Abbrv.</param>
    '''<param name="deptL5Name">Initial value of DeptL5Name.</param>
    '''<param name="deptL5Value">Initial value of DeptL5Value.</param>
    Public Shared Function CreateDepartmentLevel5(ByVal deptL5Id As Integer, ByVal deptL5Abbrv As String, ByVal deptL5Name As String, ByVal deptL5Value As Byte) As DepartmentLevel5
        ' Built with New and filled through the setters, so the required-string check runs for the
        ' abbreviation and name.
        Dim DepartmentLevel5 As New DepartmentLevel5()
        DepartmentLevel5.DeptL5Id = deptL5Id
        DepartmentLevel5.DeptL5Abbrv = deptL5Abbrv
        DepartmentLevel5.DeptL5Name = deptL5Name
        DepartmentLevel5.DeptL5Value = deptL5Value
        ' DeptL5Active stays Nothing and the object is not yet in any context.
        Return DepartmentLevel5
    End Function

#End Region

End Class
