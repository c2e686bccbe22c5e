Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="sysdiagram")>  _
Public Class sysdiagram
    Inherits EntityObject
    Public Shared Function Createsysdiagram(ByVal name As String, ByVal principal_id As Integer, ByVal diagram_id As Integer) As sysdiagram
        Dim newDiagram As New sysdiagram()
        newDiagram.name = name
        newDiagram.principal_id = principal_id
        newDiagram.diagram_id = diagram_id
        Return newDiagram
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property name() As String
        Get
            Return Me._name
        End Get
        Set
            Me.ReportPropertyChanging("name")
            Me._name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("name")
        End Set
    End Property
    Private _name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property principal_id() As Integer
        Get
            Return Me._principal_id
        End Get
        Set
            Me.ReportPropertyChanging("principal_id")
            Me._principal_id = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("principal_id")
        End Set
    End Property
    Private _principal_id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property diagram_id() As Integer
        Get
            Return Me._diagram_id
        End Get
        Set
            If (Me._diagram_id <> value) Then
                Me.ReportPropertyChanging("diagram_id")
                Me._diagram_id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("diagram_id")
            End If
        End Set
    End Property
    Private _diagram_id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property version() As System.Nullable(Of Integer)
        Get
            Return Me._version
        End Get
        Set
            Me.ReportPropertyChanging("version")
            Me._version = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("version")
        End Set
    End Property
    Private _version As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property definition() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._definition)
        End Get
        Set
            Me.ReportPropertyChanging("definition")
            Me._definition = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("definition")
        End Set
    End Property
    Private _definition As Byte()

End Class
