' Defines an Entity Framework entity whose six key properties (CAEffectId, CAEffectVerByAssocId,
' AssocId, AssocEmpId, AssocFirstName and AssocLastName) are exactly the arguments of its factory,
' with eight nullable Assoc members beside them. Each property reads its private backing field
' directly and writes through the same three steps from EntityObject: ReportPropertyChanging, a
' StructuralObject.SetValidValue check, then ReportPropertyChanged. This lets an attached
' ObjectContext record every change. The type declares no navigation properties, so it relates to
' other entities only through the id values it carries.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable plus a reference-preserving data contract lets instances cross binary and
''' DataContract serialization. The EdmEntityType attribute binds the class to the CAEffVerByAssocVw
''' type of the conceptual model, so that name must match the model.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAEffVerByAssocVw"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class CAEffVerByAssocVw
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    ''' <summary>
    ''' Backing fields hold the raw values. Writing them directly skips change notification, so
    ''' assign through the properties.
    ''' </summary>
    Private _CAEffectId As Integer
    
    Private _CAEffectVerByAssocId As Integer
    
    Private _AssocId As Integer
    
    Private _AssocEmpId As Integer
    
    Private _AssocLaborName As String
    
    Private _AssocFirstName As String
    
    Private _AssocLogin As String
    
    Private _AssocSESA As String
    
    Private _AssocLastName As String
    
    Private _AssocEmail As String
    
    ''' <summary>
    ''' Nullable(Of Boolean) keeps a missing value (Nothing) distinct from False, matching
    ''' IsNullable:=true on the property.
    ''' </summary>
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    
    Private _AssocPhone As String
    
    Private _AssocExt As String
    
    ''' <summary>
    ''' Fills only the six key members, which is enough for a context to form an EntityKey; every
    ''' other member stays Nothing. Passing Nothing or "" for a name does not throw here. The
    ''' setter's &lt;&gt; test treats both as equal to the Nothing the new field already holds, so
    ''' the field stays Nothing.
    ''' </summary>
    Public Shared Function CreateCAEffVerByAssocVw(ByVal cAEffectId As Integer, ByVal cAEffectVerByAssocId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As CAEffVerByAssocVw
        Dim verByAssocVw As CAEffVerByAssocVw = New CAEffVerByAssocVw()
        verByAssocVw.CAEffectId = cAEffectId
        verByAssocVw.CAEffectVerByAssocId = cAEffectVerByAssocId
        verByAssocVw.AssocId = assocId
        verByAssocVw.AssocEmpId = assocEmpId
        verByAssocVw.AssocFirstName = assocFirstName
        verByAssocVw.AssocLastName = assocLastName
        Return verByAssocVw
    End Function
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property CAEffectId() As Integer
        Get
            Return Me._CAEffectId
        End Get
        Set
            ' Changing must be reported before the write and Changed after it, so the change
            ' tracker can keep the original value and then mark the member modified.
            If (Me._CAEffectId <> value) Then
                Me.ReportPropertyChanging("CAEffectId")
                ' For Integer, SetValidValue returns the value unchanged. The call only keeps this
                ' setter in the same validate-then-assign form as the string setters.
                Me._CAEffectId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property CAEffectVerByAssocId() As Integer
        Get
            Return Me._CAEffectVerByAssocId
        End Get
        Set
            If (Me._CAEffectVerByAssocId <> value) Then
                Me.ReportPropertyChanging("CAEffectVerByAssocId")
                Me._CAEffectVerByAssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CAEffectVerByAssocId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            ' Example: with AssocId at 7, assigning 7 fails the test and nothing is reported.
            ' Assigning 8 reports Changing, stores 8, then reports Changed.
            If (Me._AssocId <> value) Then
                Me.ReportPropertyChanging("AssocId")
                Me._AssocId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AssocEmpId() As Integer
        Get
            Return Me._AssocEmpId
        End Get
        Set
            If (Me._AssocEmpId <> value) Then
                Me.ReportPropertyChanging("AssocEmpId")
                Me._AssocEmpId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocLaborName() As String
        Get
            Return Me._AssocLaborName
        End Get
        Set
            ' Non-key setters have no equality test. Every assignment, even of the current value,
            ' raises both notifications and so a PropertyChanged event.
            Me.ReportPropertyChanging("AssocLaborName")
            ' The True flag lets AssocLaborName be cleared to Nothing.
            Me._AssocLaborName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set
            ' AssocFirstName is part of the key, so it gets the same early return as the Integer
            ' keys. VB's string <> treats Nothing and "" as equal, so switching between them is
            ' skipped.
            If (Me._AssocFirstName <> value) Then
                Me.ReportPropertyChanging("AssocFirstName")
                ' The False flag makes SetValidValue throw on Nothing. Nothing can only reach this
                ' line when the field currently holds a non-empty string.
                Me._AssocFirstName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set
            If (Me._AssocLastName <> value) Then
                Me.ReportPropertyChanging("AssocLastName")
                ' Example: with AssocLastName holding a name, assigning Nothing passes the <> test
                ' and throws here. The old value is kept, but Changing has already been reported
                ' and Changed never is.
                Me._AssocLastName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._AssocQCInsp
        End Get
        Set
            Me.ReportPropertyChanging("AssocQCInsp")
            ' Nothing, True and False all pass through SetValidValue unchanged.
            Me._AssocQCInsp = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._AssocActive
        End Get
        Set
            Me.ReportPropertyChanging("AssocActive")
            Me._AssocActive = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocActive")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocPhone() As String
        Get
            Return Me._AssocPhone
        End Get
        Set
            Me.ReportPropertyChanging("AssocPhone")
            Me._AssocPhone = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    
    <DataMemberAttribute(),  _
     EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set
            Me.ReportPropertyChanging("AssocExt")
            ' Like AssocPhone, AssocExt accepts Nothing and "" alike, and both raise the full
            ' notification pair.
            Me._AssocExt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
End Class
