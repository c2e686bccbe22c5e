Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="RoutingLaborVw")>  _
Public Class RoutingLaborVw
    Inherits EntityObject
    Public Shared Function CreateRoutingLaborVw(ByVal routingId As Integer, ByVal ordSectsId As Integer, ByVal laborVohId As Integer, ByVal laborVohOperId As Integer) As RoutingLaborVw
        Dim newRoutingLabor As New RoutingLaborVw()
        newRoutingLabor.RoutingId = routingId
        newRoutingLabor.OrdSectsId = ordSectsId
        newRoutingLabor.LaborVohId = laborVohId
        newRoutingLabor.LaborVohOperId = laborVohOperId
        Return newRoutingLabor
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoutingId() As Integer
        Get
            Return Me._RoutingId
        End Get
        Set
            If (Me._RoutingId <> value) Then
                Me.ReportPropertyChanging("RoutingId")
                Me._RoutingId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RoutingId")
            End If
        End Set
    End Property
    Private _RoutingId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As Integer
        Get
            Return Me._OrdSectsId
        End Get
        Set
            If (Me._OrdSectsId <> value) Then
                Me.ReportPropertyChanging("OrdSectsId")
                Me._OrdSectsId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingWorkCenter() As String
        Get
            Return Me._RoutingWorkCenter
        End Get
        Set
            Me.ReportPropertyChanging("RoutingWorkCenter")
            Me._RoutingWorkCenter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoutingWorkCenter")
        End Set
    End Property
    Private _RoutingWorkCenter As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingNextWorkCtr() As String
        Get
            Return Me._RoutingNextWorkCtr
        End Get
        Set
            Me.ReportPropertyChanging("RoutingNextWorkCtr")
            Me._RoutingNextWorkCtr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoutingNextWorkCtr")
        End Set
    End Property
    Private _RoutingNextWorkCtr As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingRunTimeMin() As System.Nullable(Of Integer)
        Get
            Return Me._RoutingRunTimeMin
        End Get
        Set
            Me.ReportPropertyChanging("RoutingRunTimeMin")
            Me._RoutingRunTimeMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingRunTimeMin")
        End Set
    End Property
    Private _RoutingRunTimeMin As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingSchStartDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingSchStartDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingSchStartDt")
            Me._RoutingSchStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchStartDt")
        End Set
    End Property
    Private _RoutingSchStartDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingSchFinishDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingSchFinishDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingSchFinishDt")
            Me._RoutingSchFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchFinishDt")
        End Set
    End Property
    Private _RoutingSchFinishDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingActStartDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingActStartDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingActStartDt")
            Me._RoutingActStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActStartDt")
        End Set
    End Property
    Private _RoutingActStartDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingActFinishDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingActFinishDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingActFinishDt")
            Me._RoutingActFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActFinishDt")
        End Set
    End Property
    Private _RoutingActFinishDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LaborVohId() As Integer
        Get
            Return Me._LaborVohId
        End Get
        Set
            If (Me._LaborVohId <> value) Then
                Me.ReportPropertyChanging("LaborVohId")
                Me._LaborVohId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LaborVohId")
            End If
        End Set
    End Property
    Private _LaborVohId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LaborVohOperId() As Integer
        Get
            Return Me._LaborVohOperId
        End Get
        Set
            If (Me._LaborVohOperId <> value) Then
                Me.ReportPropertyChanging("LaborVohOperId")
                Me._LaborVohOperId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LaborVohOperId")
            End If
        End Set
    End Property
    Private _LaborVohOperId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LaborVohStartDt() As System.Nullable(Of Date)
        Get
            Return Me._LaborVohStartDt
        End Get
        Set
            Me.ReportPropertyChanging("LaborVohStartDt")
            Me._LaborVohStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohStartDt")
        End Set
    End Property
    Private _LaborVohStartDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LaborVohEndDt() As System.Nullable(Of Date)
        Get
            Return Me._LaborVohEndDt
        End Get
        Set
            Me.ReportPropertyChanging("LaborVohEndDt")
            Me._LaborVohEndDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohEndDt")
        End Set
    End Property
    Private _LaborVohEndDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LaborVohActualMin() As System.Nullable(Of Integer)
        Get
            Return Me._LaborVohActualMin
        End Get
        Set
            Me.ReportPropertyChanging("LaborVohActualMin")
            Me._LaborVohActualMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohActualMin")
        End Set
    End Property
    Private _LaborVohActualMin As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LaborVohStandardMin() As System.Nullable(Of Integer)
        Get
            Return Me._LaborVohStandardMin
        End Get
        Set
            Me.ReportPropertyChanging("LaborVohStandardMin")
            Me._LaborVohStandardMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohStandardMin")
        End Set
    End Property
    Private _LaborVohStandardMin As System.Nullable(Of Integer)

End Class
