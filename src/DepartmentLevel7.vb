' Maps one row of the level-seven department table to an Entity Framework entity that points up to
' one DepartmentLevel6 and, unlike the other levels, has no child collection. Scalar edits go
' through setters that report changes around each store so the object context can track them. The
' parent link is read and written through the RelationshipManager by relationship and role name,
' and CreateDepartmentLevel7 creates a detached row with its required columns filled.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel7"), Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class DepartmentLevel7
    Inherits EntityObject
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL7Id() As Integer
        Get
            Return _DeptL7Id
        End Get
        Set
            ' Only a new key value is stored; reassigning the same id skips the notifications and
            ' so avoids a key-change report, which the tracker refuses on tracked entities.
            If (_DeptL7Id <> value) Then
                ReportPropertyChanging("DeptL7Id")
                _DeptL7Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeptL7Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Default 0; the factory reports nothing for the key when given 0.
    ''' </summary>
    Private _DeptL7Id As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL7Abbrv() As String
        Get
            Return _DeptL7Abbrv
        End Get
        Set
            ReportPropertyChanging("DeptL7Abbrv")
            ' With the nullable flag False, SetValidValue throws for Nothing; other values are
            ' stored and reported even if unchanged.
            _DeptL7Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL7Abbrv")
        End Set
    End Property
    Private _DeptL7Abbrv As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL7Name() As String
        Get
            Return _DeptL7Name
        End Get
        Set
            ReportPropertyChanging("DeptL7Name")
            _DeptL7Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL7Name")
        End Set
    End Property
    Private _DeptL7Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL7Value() As Byte
        Get
            Return _DeptL7Value
        End Get
        Set
            ReportPropertyChanging("DeptL7Value")
            ' Byte keeps this value within 0 to 255.
            _DeptL7Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL7Value")
        End Set
    End Property
    Private _DeptL7Value As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL7Active() As Nullable(Of Boolean)
        Get
            Return _DeptL7Active
        End Get
        Set
            ReportPropertyChanging("DeptL7Active")
            ' Nothing is allowed and kept as an empty Nullable.
            _DeptL7Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL7Active")
        End Set
    End Property
    Private _DeptL7Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel6"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel6() As DepartmentLevel6
        Get
            ' The parent row from the reference's Value, or Nothing if none is linked or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel6").Value
        End Get
        Set
            ' Routed through the RelationshipManager so FK_DepartmentLevel7_DepartmentLevel6 stays
            ' consistent on both ends; Nothing unlinks.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel6").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel6Reference() As EntityReference(Of DepartmentLevel6)
        Get
            ' Returns the EntityReference for Load or EntityKey use.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel6")
        End Get
        Set
            ' Skips Nothing; any other reference is adopted with InitializeRelatedReference.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel6)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel6", value)
            End If
        End Set
    End Property

#End Region
#Region "Factory Method"

    '''<summary>
    ''' Create a new DepartmentLevel7 object.
    '''</summary>
    '''<param name="deptL7Id">Initial value of DeptL7Id.</param>
    '''<param name="deptL7Abbrv">Initial value of DeptL7Abbrv.</param>
    '''<param name="deptL7Name">Initial value of DeptL7Name.</param>
    '''<param name="deptL7Value">Initial value of DeptL7Value.</param>
    Public Shared Function CreateDepartmentLevel7(ByVal deptL7Id As Integer, ByVal deptL7Abbrv As String, ByVal deptL7Name As String, ByVal deptL7Value As Byte) As DepartmentLevel7
        ' The setters validate each argument, so a Nothing abbreviation or name throws during
        ' creation.
        Dim DepartmentLevel7 As New DepartmentLevel7()
        DepartmentLevel7.DeptL7Id = deptL7Id
        DepartmentLevel7.DeptL7Abbrv = deptL7Abbrv
        DepartmentLevel7.DeptL7Name = deptL7Name
        DepartmentLevel7.DeptL7Value = deptL7Value
        ' DeptL7Active stays Nothing; the object is in no context until added.
        Return DepartmentLevel7
    End Function

#End Region

End Class
