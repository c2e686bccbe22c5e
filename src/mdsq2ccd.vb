' Defines an Entity Framework entity for the SECTModel mdsq2ccd type. All eight scalar properties
' together form its entity key, none is nullable, and it has no navigation properties. Every
' setter compares the new value with the stored one and calls ReportPropertyChanging and
' ReportPropertyChanged only when they differ. String setters also pass False to SetValidValue so
' that Nothing is rejected. The factory requires all eight values because every one of them is a
' key member.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="mdsq2ccd")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class mdsq2ccd
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new mdsq2ccd object.
    '''</summary>
    '''<param name="col_nm">Initial value of the col_nm property.</param>
    '''<param name="col_nm_cd_nbr">Initial value of the col_nm_cd_nbr property.</param>
    '''<param name="col_nm_cd_char">Initial value of the col_nm_cd_char property.</param>
    '''<param name="cd_desc_seq_nbr">Initial value of the cd_desc_seq_nbr property.</param>
    '''<param name="cd_desc">Initial value of the cd_desc property.</param>
    '''<param name="lng_cd">Initial value of the lng_cd property.</param>
    '''<param name="last_chg_dt">Initial value of the last_chg_dt property.</param>
    '''<param name="last_chg_rsn_cd">Initial value of the last_chg_rsn_cd property.</param>
    Public Shared Function Createmdsq2ccd(ByVal col_nm As String, ByVal col_nm_cd_nbr As Int16, ByVal col_nm_cd_char As String, ByVal cd_desc_seq_nbr As Int16, ByVal cd_desc As String, ByVal lng_cd As String, ByVal last_chg_dt As Date, ByVal last_chg_rsn_cd As String) As mdsq2ccd
        ' Values are applied in declaration order through the setters. A Nothing string argument
        ' throws at its own assignment, and the partly filled instance is never returned.
        Dim mdsq2ccd As New mdsq2ccd
        mdsq2ccd.col_nm = col_nm
        mdsq2ccd.col_nm_cd_nbr = col_nm_cd_nbr
        mdsq2ccd.col_nm_cd_char = col_nm_cd_char
        mdsq2ccd.cd_desc_seq_nbr = cd_desc_seq_nbr
        mdsq2ccd.cd_desc = cd_desc
        mdsq2ccd.lng_cd = lng_cd
        mdsq2ccd.last_chg_dt = last_chg_dt
        mdsq2ccd.last_chg_rsn_cd = last_chg_rsn_cd
        Return mdsq2ccd
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' This is one member of an eight-part composite key. Two instances denote the same entity only
    ''' when all eight values match, so changing any one of them gives a different identity.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property col_nm() As String
        Get
            Return Me._col_nm
        End Get
        Set(ByVal value As String)
            ' Assigning the stored value again does nothing. A different value on an attached
            ' entity reaches the change tracker, which does not allow key members to change.
            If Me._col_nm <> value Then
                Me.ReportPropertyChanging("col_nm")
                Me._col_nm = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("col_nm")
            End If
        End Set
    End Property
    Private _col_nm As String

    ''' <summary>
    ''' The Int16 type limits values to -32768 through 32767. A caller holding an Integer must
    ''' convert it, and CShort(40000), for example, throws OverflowException before the setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property col_nm_cd_nbr() As Int16
        Get
            Return Me._col_nm_cd_nbr
        End Get
        Set(ByVal value As Int16)
            If Me._col_nm_cd_nbr <> value Then
                Me.ReportPropertyChanging("col_nm_cd_nbr")
                Me._col_nm_cd_nbr = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("col_nm_cd_nbr")
            End If
        End Set
    End Property
    Private _col_nm_cd_nbr As Int16

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property col_nm_cd_char() As String
        Get
            Return Me._col_nm_cd_char
        End Get
        Set(ByVal value As String)
            ' Like every string key here, a changed value goes through SetValidValue with False,
            ' so Nothing throws a ConstraintException after ReportPropertyChanging has already
            ' been raised.
            If Me._col_nm_cd_char <> value Then
                Me.ReportPropertyChanging("col_nm_cd_char")
                Me._col_nm_cd_char = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("col_nm_cd_char")
            End If
        End Set
    End Property
    Private _col_nm_cd_char As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property cd_desc_seq_nbr() As Int16
        Get
            Return Me._cd_desc_seq_nbr
        End Get
        Set(ByVal value As Int16)
            ' This Int16 key follows the same guard as col_nm_cd_nbr, so only a differing value is
            ' reported.
            If Me._cd_desc_seq_nbr <> value Then
                Me.ReportPropertyChanging("cd_desc_seq_nbr")
                Me._cd_desc_seq_nbr = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("cd_desc_seq_nbr")
            End If
        End Set
    End Property
    Private _cd_desc_seq_nbr As Int16

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property cd_desc() As String
        Get
            Return Me._cd_desc
        End Get
        Set(ByVal value As String)
            If Me._cd_desc <> value Then
                Me.ReportPropertyChanging("cd_desc")
                Me._cd_desc = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("cd_desc")
            End If
        End Set
    End Property
    Private _cd_desc As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property lng_cd() As String
        Get
            Return Me._lng_cd
        End Get
        Set(ByVal value As String)
            If Me._lng_cd <> value Then
                Me.ReportPropertyChanging("lng_cd")
                Me._lng_cd = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("lng_cd")
            End If
        End Set
    End Property
    Private _lng_cd As String

    ''' <summary>
    ''' A new instance starts with the default Date value until the factory or a caller assigns one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property last_chg_dt() As Date
        Get
            Return Me._last_chg_dt
        End Get
        Set(ByVal value As Date)
            ' The comparison uses the full Date, including the time of day, so two values that
            ' differ only in their time portion count as different keys and the change is
            ' reported.
            If Me._last_chg_dt <> value Then
                Me.ReportPropertyChanging("last_chg_dt")
                Me._last_chg_dt = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("last_chg_dt")
            End If
        End Set
    End Property
    Private _last_chg_dt As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property last_chg_rsn_cd() As String
        Get
            Return Me._last_chg_rsn_cd
        End Get
        Set(ByVal value As String)
            ' This is the last key member; together with the other seven, its value must be set
            ' before the entity can be identified by its full key.
            If Me._last_chg_rsn_cd <> value Then
                Me.ReportPropertyChanging("last_chg_rsn_cd")
                Me._last_chg_rsn_cd = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("last_chg_rsn_cd")
            End If
        End Set
    End Property
    Private _last_chg_rsn_cd As String

#End Region

End Class
