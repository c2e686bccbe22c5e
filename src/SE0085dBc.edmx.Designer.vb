Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PVNonConfVw"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PVNonConfVw
    Inherits EntityObject
    
    '''<summary>
    '''There are no comments for PVNonConfVw.CreatePVNonConfVw in the schema.
    '''</summary>
    Public Shared Function CreatePVNonConfVw(sEPlantId As Integer, assemLineId As Integer, orderLineId As Integer, orderLineNum As String, orderLineSL As String, orderLineSS As String, ordSectsId As Integer, ordSectsNum As Integer, orderId As Integer, orderFO As String, nonConfId As Integer, nonConfRv As Byte(), nonConfDefect As Long, vPointId As Integer, vPointComposite As Long, vPointName As String, vPointDescription As String, documentId As Integer, documentNum As String, documentRev As String, prodVerId As Integer, dispositionValue As Byte) As PVNonConfVw
        Dim newEntity As New PVNonConfVw()
        newEntity.SEPlantId = sEPlantId
        newEntity.AssemLineId = assemLineId
        newEntity.OrderLineId = orderLineId
        newEntity.OrderLineNum = orderLineNum
        newEntity.OrderLineSL = orderLineSL
        newEntity.OrderLineSS = orderLineSS
        newEntity.OrdSectsId = ordSectsId
        newEntity.OrdSectsNum = ordSectsNum
        newEntity.OrderId = orderId
        newEntity.OrderFO = orderFO
        newEntity.NonConfId = nonConfId
        newEntity.NonConfRv = nonConfRv
        newEntity.NonConfDefect = nonConfDefect
        newEntity.VPointId = vPointId
        newEntity.VPointComposite = vPointComposite
        newEntity.VPointName = vPointName
        newEntity.VPointDescription = vPointDescription
        newEntity.DocumentId = documentId
        newEntity.DocumentNum = documentNum
        newEntity.DocumentRev = documentRev
        newEntity.ProdVerId = prodVerId
        newEntity.DispositionValue = dispositionValue
        Return newEntity
    End Function
    
    '''<summary>
    '''There are no comments for Property SEPlantId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantId() As Integer
        Get
            Return Me._SEPlantId
        End Get
        Set
            If (Me._SEPlantId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("SEPlantId")
            Me._SEPlantId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SEPlantId")
        End Set
    End Property
    Private _SEPlantId As Integer
    
    '''<summary>
    '''There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            If (Me._AssemLineId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
    
    '''<summary>
    '''There are no comments for Property OrderLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineId() As Integer
        Get
            Return Me._OrderLineId
        End Get
        Set
            If (Me._OrderLineId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderLineId")
            Me._OrderLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineId")
        End Set
    End Property
    Private _OrderLineId As Integer
    
    '''<summary>
    '''There are no comments for Property OrderLineNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineNum() As String
        Get
            Return Me._OrderLineNum
        End Get
        Set
            If (Me._OrderLineNum = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderLineNum")
            Me._OrderLineNum = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OrderLineNum")
        End Set
    End Property
    Private _OrderLineNum As String
    
    '''<summary>
    '''There are no comments for Property OrderLineQty in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineQty() As Nullable(Of Integer)
        Get
            Return Me._OrderLineQty
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineQty")
            Me._OrderLineQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    Private _OrderLineQty As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property OrderLineSL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSL() As String
        Get
            Return Me._OrderLineSL
        End Get
        Set
            If (Me._OrderLineSL = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderLineSL")
            Me._OrderLineSL = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OrderLineSL")
        End Set
    End Property
    Private _OrderLineSL As String
    
    '''<summary>
    '''There are no comments for Property OrderLineSS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSS() As String
        Get
            Return Me._OrderLineSS
        End Get
        Set
            If (Me._OrderLineSS = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderLineSS")
            Me._OrderLineSS = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OrderLineSS")
        End Set
    End Property
    Private _OrderLineSS As String
    
    '''<summary>
    '''There are no comments for Property OrderLineShipDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineShipDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineShipDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineShipDt")
            Me._OrderLineShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property OrderLineSER in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSER() As String
        Get
            Return Me._OrderLineSER
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineSER")
            Me._OrderLineSER = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As String
    
    '''<summary>
    '''There are no comments for Property OrdSectsId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As Integer
        Get
            Return Me._OrdSectsId
        End Get
        Set
            If (Me._OrdSectsId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrdSectsId")
            Me._OrdSectsId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsId")
        End Set
    End Property
    Private _OrdSectsId As Integer
    
    '''<summary>
    '''There are no comments for Property OrdSectsNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsNum() As Integer
        Get
            Return Me._OrdSectsNum
        End Get
        Set
            If (Me._OrdSectsNum = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrdSectsNum")
            Me._OrdSectsNum = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsNum")
        End Set
    End Property
    Private _OrdSectsNum As Integer
    
    '''<summary>
    '''There are no comments for Property OrdSectsProdNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsProdNum() As String
        Get
            Return Me._OrdSectsProdNum
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsProdNum")
            Me._OrdSectsProdNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As String
    
    '''<summary>
    '''There are no comments for Property OrderId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderId() As Integer
        Get
            Return Me._OrderId
        End Get
        Set
            If (Me._OrderId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderId")
            Me._OrderId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderId")
        End Set
    End Property
    Private _OrderId As Integer
    
    '''<summary>
    '''There are no comments for Property OrderFO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderFO() As String
        Get
            Return Me._OrderFO
        End Get
        Set
            If (Me._OrderFO = value) Then
                Return
            End If
            Me.ReportPropertyChanging("OrderFO")
            Me._OrderFO = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OrderFO")
        End Set
    End Property
    Private _OrderFO As String
    
    '''<summary>
    '''There are no comments for Property OrderJobName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderJobName() As String
        Get
            Return Me._OrderJobName
        End Get
        Set
            Me.ReportPropertyChanging("OrderJobName")
            Me._OrderJobName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As String
    
    '''<summary>
    '''There are no comments for Property ProdVerNonConfExist in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerNonConfExist() As Nullable(Of Boolean)
        Get
            Return Me._ProdVerNonConfExist
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerNonConfExist")
            Me._ProdVerNonConfExist = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerNonConfExist")
        End Set
    End Property
    Private _ProdVerNonConfExist As Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property NonConfId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NonConfId() As Integer
        Get
            Return Me._NonConfId
        End Get
        Set
            If (Me._NonConfId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("NonConfId")
            Me._NonConfId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfId")
        End Set
    End Property
    Private _NonConfId As Integer
    
    '''<summary>
    '''There are no comments for Property NonConfRv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NonConfRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._NonConfRv)
        End Get
        Set
            If Not StructuralObject.BinaryEquals(Me._NonConfRv, value) Then
                Me.ReportPropertyChanging("NonConfRv")
                Me._NonConfRv = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("NonConfRv")
            End If
        End Set
    End Property
    Private _NonConfRv As Byte()
    
    '''<summary>
    '''There are no comments for Property NonConfResponsible in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfResponsible() As Nullable(Of Long)
        Get
            Return Me._NonConfResponsible
        End Get
        Set
            Me.ReportPropertyChanging("NonConfResponsible")
            Me._NonConfResponsible = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfResponsible")
        End Set
    End Property
    Private _NonConfResponsible As Nullable(Of Long)
    
    '''<summary>
    '''There are no comments for Property NonConfDefect in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NonConfDefect() As Long
        Get
            Return Me._NonConfDefect
        End Get
        Set
            If (Me._NonConfDefect = value) Then
                Return
            End If
            Me.ReportPropertyChanging("NonConfDefect")
            Me._NonConfDefect = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDefect")
        End Set
    End Property
    Private _NonConfDefect As Long
    
    '''<summary>
    '''There are no comments for Property NonConfDevice in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfDevice() As Nullable(Of Long)
        Get
            Return Me._NonConfDevice
        End Get
        Set
            Me.ReportPropertyChanging("NonConfDevice")
            Me._NonConfDevice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDevice")
        End Set
    End Property
    Private _NonConfDevice As Nullable(Of Long)
    
    '''<summary>
    '''There are no comments for Property NonConfDetails in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfDetails() As String
        Get
            Return Me._NonConfDetails
        End Get
        Set
            Me.ReportPropertyChanging("NonConfDetails")
            Me._NonConfDetails = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NonConfDetails")
        End Set
    End Property
    Private _NonConfDetails As String
    
    '''<summary>
    '''There are no comments for Property NonConfQty in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfQty() As Nullable(Of Short)
        Get
            Return Me._NonConfQty
        End Get
        Set
            Me.ReportPropertyChanging("NonConfQty")
            Me._NonConfQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfQty")
        End Set
    End Property
    Private _NonConfQty As Nullable(Of Short)
    
    '''<summary>
    '''There are no comments for Property NonConfAffected in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfAffected() As Nullable(Of Long)
        Get
            Return Me._NonConfAffected
        End Get
        Set
            Me.ReportPropertyChanging("NonConfAffected")
            Me._NonConfAffected = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfAffected")
        End Set
    End Property
    Private _NonConfAffected As Nullable(Of Long)
    
    '''<summary>
    '''There are no comments for Property SeverityId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SeverityId() As Nullable(Of Integer)
        Get
            Return Me._SeverityId
        End Get
        Set
            Me.ReportPropertyChanging("SeverityId")
            Me._SeverityId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SeverityId")
        End Set
    End Property
    Private _SeverityId As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property EscalationLvlId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlId() As Nullable(Of Integer)
        Get
            Return Me._EscalationLvlId
        End Get
        Set
            Me.ReportPropertyChanging("EscalationLvlId")
            Me._EscalationLvlId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EscalationLvlId")
        End Set
    End Property
    Private _EscalationLvlId As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property DispositionId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DispositionId() As Nullable(Of Integer)
        Get
            Return Me._DispositionId
        End Get
        Set
            Me.ReportPropertyChanging("DispositionId")
            Me._DispositionId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispositionId")
        End Set
    End Property
    Private _DispositionId As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property NonConfDispDetails in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfDispDetails() As String
        Get
            Return Me._NonConfDispDetails
        End Get
        Set
            Me.ReportPropertyChanging("NonConfDispDetails")
            Me._NonConfDispDetails = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NonConfDispDetails")
        End Set
    End Property
    Private _NonConfDispDetails As String
    
    '''<summary>
    '''There are no comments for Property NonConfDispDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfDispDate() As Nullable(Of Date)
        Get
            Return Me._NonConfDispDate
        End Get
        Set
            Me.ReportPropertyChanging("NonConfDispDate")
            Me._NonConfDispDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDispDate")
        End Set
    End Property
    Private _NonConfDispDate As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property NonConfUpdatedLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfUpdatedLogin() As String
        Get
            Return Me._NonConfUpdatedLogin
        End Get
        Set
            Me.ReportPropertyChanging("NonConfUpdatedLogin")
            Me._NonConfUpdatedLogin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NonConfUpdatedLogin")
        End Set
    End Property
    Private _NonConfUpdatedLogin As String
    
    '''<summary>
    '''There are no comments for Property NonConfUpdatedDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfUpdatedDt() As Nullable(Of Date)
        Get
            Return Me._NonConfUpdatedDt
        End Get
        Set
            Me.ReportPropertyChanging("NonConfUpdatedDt")
            Me._NonConfUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfUpdatedDt")
        End Set
    End Property
    Private _NonConfUpdatedDt As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property NonConfDispReworkTm in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NonConfDispReworkTm() As Nullable(Of Integer)
        Get
            Return Me._NonConfDispReworkTm
        End Get
        Set
            Me.ReportPropertyChanging("NonConfDispReworkTm")
            Me._NonConfDispReworkTm = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDispReworkTm")
        End Set
    End Property
    Private _NonConfDispReworkTm As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property RootCauseId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RootCauseId() As Nullable(Of Integer)
        Get
            Return Me._RootCauseId
        End Get
        Set
            Me.ReportPropertyChanging("RootCauseId")
            Me._RootCauseId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCauseId")
        End Set
    End Property
    Private _RootCauseId As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property CorrActId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CorrActId() As Nullable(Of Integer)
        Get
            Return Me._CorrActId
        End Get
        Set
            Me.ReportPropertyChanging("CorrActId")
            Me._CorrActId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActId")
        End Set
    End Property
    Private _CorrActId As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property VPointId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointId() As Integer
        Get
            Return Me._VPointId
        End Get
        Set
            If (Me._VPointId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("VPointId")
            Me._VPointId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VPointId")
        End Set
    End Property
    Private _VPointId As Integer
    
    '''<summary>
    '''There are no comments for Property VPointComposite in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointComposite() As Long
        Get
            Return Me._VPointComposite
        End Get
        Set
            If (Me._VPointComposite = value) Then
                Return
            End If
            Me.ReportPropertyChanging("VPointComposite")
            Me._VPointComposite = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VPointComposite")
        End Set
    End Property
    Private _VPointComposite As Long
    
    '''<summary>
    '''There are no comments for Property VPointName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointName() As String
        Get
            Return Me._VPointName
        End Get
        Set
            If (Me._VPointName = value) Then
                Return
            End If
            Me.ReportPropertyChanging("VPointName")
            Me._VPointName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("VPointName")
        End Set
    End Property
    Private _VPointName As String
    
    '''<summary>
    '''There are no comments for Property VPointDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointDescription() As String
        Get
            Return Me._VPointDescription
        End Get
        Set
            If (Me._VPointDescription = value) Then
                Return
            End If
            Me.ReportPropertyChanging("VPointDescription")
            Me._VPointDescription = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("VPointDescription")
        End Set
    End Property
    Private _VPointDescription As String
    
    '''<summary>
    '''There are no comments for Property DocumentId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentId() As Integer
        Get
            Return Me._DocumentId
        End Get
        Set
            If (Me._DocumentId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("DocumentId")
            Me._DocumentId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentId")
        End Set
    End Property
    Private _DocumentId As Integer
    
    '''<summary>
    '''There are no comments for Property DocumentNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentNum() As String
        Get
            Return Me._DocumentNum
        End Get
        Set
            If (Me._DocumentNum = value) Then
                Return
            End If
            Me.ReportPropertyChanging("DocumentNum")
            Me._DocumentNum = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DocumentNum")
        End Set
    End Property
    Private _DocumentNum As String
    
    '''<summary>
    '''There are no comments for Property DocumentRev in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentRev() As String
        Get
            Return Me._DocumentRev
        End Get
        Set
            If (Me._DocumentRev = value) Then
                Return
            End If
            Me.ReportPropertyChanging("DocumentRev")
            Me._DocumentRev = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DocumentRev")
        End Set
    End Property
    Private _DocumentRev As String
    
    '''<summary>
    '''There are no comments for Property DocumentName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentName() As String
        Get
            Return Me._DocumentName
        End Get
        Set
            Me.ReportPropertyChanging("DocumentName")
            Me._DocumentName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DocumentName")
        End Set
    End Property
    Private _DocumentName As String
    
    '''<summary>
    '''There are no comments for Property DocumentEffDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentEffDt() As Nullable(Of Date)
        Get
            Return Me._DocumentEffDt
        End Get
        Set
            Me.ReportPropertyChanging("DocumentEffDt")
            Me._DocumentEffDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentEffDt")
        End Set
    End Property
    Private _DocumentEffDt As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property ProdVerId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdVerId() As Integer
        Get
            Return Me._ProdVerId
        End Get
        Set
            If (Me._ProdVerId = value) Then
                Return
            End If
            Me.ReportPropertyChanging("ProdVerId")
            Me._ProdVerId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerId")
        End Set
    End Property
    Private _ProdVerId As Integer
    
    '''<summary>
    '''There are no comments for Property ProdVerRv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._ProdVerRv)
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerRv")
            Me._ProdVerRv = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerRv")
        End Set
    End Property
    Private _ProdVerRv As Byte()
    
    '''<summary>
    '''There are no comments for Property ProdVerUpdatedLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerUpdatedLogin() As String
        Get
            Return Me._ProdVerUpdatedLogin
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerUpdatedLogin")
            Me._ProdVerUpdatedLogin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerUpdatedLogin")
        End Set
    End Property
    Private _ProdVerUpdatedLogin As String
    
    '''<summary>
    '''There are no comments for Property ProdVerUpdatedDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerUpdatedDt() As Nullable(Of Date)
        Get
            Return Me._ProdVerUpdatedDt
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerUpdatedDt")
            Me._ProdVerUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerUpdatedDt")
        End Set
    End Property
    Private _ProdVerUpdatedDt As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property ProdVerComments in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerComments() As String
        Get
            Return Me._ProdVerComments
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerComments")
            Me._ProdVerComments = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerComments")
        End Set
    End Property
    Private _ProdVerComments As String
    
    '''<summary>
    '''There are no comments for Property DispositionValue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DispositionValue() As Byte
        Get
            Return Me._DispositionValue
        End Get
        Set
            If (Me._DispositionValue = value) Then
                Return
            End If
            Me.ReportPropertyChanging("DispositionValue")
            Me._DispositionValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispositionValue")
        End Set
    End Property
    Private _DispositionValue As Byte
    
End Class
