' Maps one row of the FASDtlRequestInt entity in SECTModel to an Entity Framework object. Its
' columns match FASDtlReqSect except that OrdBldReqShipSpt, OrdSectsNum and OrdFASExtId are
' absent, so its key is the five members OrderFO, AssemLineAbbrv, OrderLineNum, OrderLineSL and
' OrderLineSS. Every setter notifies the change tracker, stores through
' StructuralObject.SetValidValue, then notifies again. Key setters do this only when the value
' differs, while the others do it on every assignment. CreateFASDtlRequestInt returns a detached
' instance with the five key values set and everything else at its default.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' DataContract with IsReference set writes each instance once per graph and refers back to it
''' afterwards. EdmEntityType binds the class to the FASDtlRequestInt type in SECTModel so query
''' results materialise into it.
''' </summary>
<Serializable()> _
<DataContract(IsReference:=true)> _
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="FASDtlRequestInt")> _
Public Class FASDtlRequestInt
    Inherits EntityObject
    
    '''<summary>
    '''Order Number to which the line/section belongs
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrderFO() As String
    
        Get
            ' Reading has no side effects; a key that no setter has touched reads as Nothing.
            Return Me._OrderFO
        End Get
        Set
            ' The equality test keeps a reassignment of the current value from reaching the
            ' tracker, because Entity Framework rejects changes to key members of an entity it
            ' already tracks. Nothing and an unset field compare equal in VB, so that assignment
            ' is also skipped.
            If (Me._OrderFO <> value) Then
                ' The notification precedes the write so the original value is still in place when
                ' the tracker records it.
                Me.ReportPropertyChanging("OrderFO")
                ' False makes SetValidValue throw a ConstraintException for Nothing. If OrderFO
                ' holds "A1" and Nothing is assigned, the guard lets it through, this call throws,
                ' and "A1" remains.
                Me._OrderFO = StructuralObject.SetValidValue(value, false)
                ' Reporting after the write marks the member modified and raises PropertyChanged.
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    
    End Property
    ''' <summary>
    ''' The data contract serializer fills this through the property setter, while binary formatting
    ''' copies the field as is.
    ''' </summary>
    Private _OrderFO As String
    
    '''<summary>
    '''Job name for the assembly line
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrderJobName() As String
    
        Get
            Return Me._OrderJobName
        End Get
        Set
            ' Without a guard, assigning the same job name again still marks the property modified
            ' for the next save.
            Me.ReportPropertyChanging("OrderJobName")
            ' True accepts Nothing, in step with IsNullable on the attribute.
            Me._OrderJobName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    
    End Property
    Private _OrderJobName As String
    
    '''<summary>
    '''Value of PK_AsmblLn
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property AssemLineAbbrv() As String
    
        Get
            Return Me._AssemLineAbbrv
        End Get
        Set
            ' This entity has only five key members, so one instance can share all of its key
            ' values with several FASDtlReqSect rows that differ only in OrdSectsNum or
            ' OrdFASExtId.
            If (Me._AssemLineAbbrv <> value) Then
                Me.ReportPropertyChanging("AssemLineAbbrv")
                Me._AssemLineAbbrv = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssemLineAbbrv")
            End If
        End Set
    
    End Property
    Private _AssemLineAbbrv As String
    
    '''<summary>
    '''Assembly Read Record Line Number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrderLineNum() As String
    
        Get
            Return Me._OrderLineNum
        End Get
        Set
            If (Me._OrderLineNum <> value) Then
                Me.ReportPropertyChanging("OrderLineNum")
                Me._OrderLineNum = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    
    End Property
    Private _OrderLineNum As String
    
    '''<summary>
    '''Second level construct for Line Number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrderLineSL() As String
    
        Get
            Return Me._OrderLineSL
        End Get
        Set
            If (Me._OrderLineSL <> value) Then
                Me.ReportPropertyChanging("OrderLineSL")
                Me._OrderLineSL = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    
    End Property
    Private _OrderLineSL As String
    
    '''<summary>
    '''Third level construct for Line Number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrderLineSS() As String
    
        Get
            Return Me._OrderLineSS
        End Get
        Set
            ' The three line-number parts are strings compared as text, so "1" and "01" form
            ' different keys.
            If (Me._OrderLineSS <> value) Then
                Me.ReportPropertyChanging("OrderLineSS")
                Me._OrderLineSS = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    
    End Property
    Private _OrderLineSS As String
    
    '''<summary>
    '''Number of the assembly line
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASAsmblLn() As String
    
        Get
            Return Me._FASAsmblLn
        End Get
        Set
            Me.ReportPropertyChanging("FASAsmblLn")
            Me._FASAsmblLn = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FASAsmblLn")
        End Set
    
    End Property
    Private _FASAsmblLn As String
    
    '''<summary>
    '''Order number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASOrdNbr() As String
    
        Get
            Return Me._FASOrdNbr
        End Get
        Set
            Me.ReportPropertyChanging("FASOrdNbr")
            Me._FASOrdNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FASOrdNbr")
        End Set
    
    End Property
    Private _FASOrdNbr As String
    
    '''<summary>
    '''Order quantity
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASOrdQty() As System.Nullable(Of Integer)
    
        Get
            Return Me._FASOrdQty
        End Get
        Set
            ' The nullable Integer overload has no flag and stores Nothing unchanged.
            Me.ReportPropertyChanging("FASOrdQty")
            Me._FASOrdQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASOrdQty")
        End Set
    
    End Property
    Private _FASOrdQty As System.Nullable(Of Integer)
    
    '''<summary>
    '''Complete quantity
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASCmplQty() As System.Nullable(Of Integer)
    
        Get
            Return Me._FASCmplQty
        End Get
        Set
            Me.ReportPropertyChanging("FASCmplQty")
            ' Order, complete and unfilled quantities are independent fields. Changing one does
            ' not adjust the others, so callers keep them consistent themselves.
            Me._FASCmplQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASCmplQty")
        End Set
    
    End Property
    Private _FASCmplQty As System.Nullable(Of Integer)
    
    '''<summary>
    '''Unfilled quantity
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASUnfilledQty() As System.Nullable(Of Integer)
    
        Get
            Return Me._FASUnfilledQty
        End Get
        Set
            Me.ReportPropertyChanging("FASUnfilledQty")
            Me._FASUnfilledQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASUnfilledQty")
        End Set
    
    End Property
    Private _FASUnfilledQty As System.Nullable(Of Integer)
    
    '''<summary>
    '''Due date
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASDueDt() As System.Nullable(Of Date)
    
        Get
            Return Me._FASDueDt
        End Get
        Set
            ' Dates keep their time of day; nothing here truncates them.
            Me.ReportPropertyChanging("FASDueDt")
            Me._FASDueDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASDueDt")
        End Set
    
    End Property
    Private _FASDueDt As System.Nullable(Of Date)
    
    '''<summary>
    '''Progress point
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property FASPrgrsPnt() As System.Nullable(Of Integer)
    
        Get
            Return Me._FASPrgrsPnt
        End Get
        Set
            Me.ReportPropertyChanging("FASPrgrsPnt")
            Me._FASPrgrsPnt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASPrgrsPnt")
        End Set
    
    End Property
    Private _FASPrgrsPnt As System.Nullable(Of Integer)
    
    '''<summary>
    '''Catalog number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdCatlgNbr() As String
    
        Get
            Return Me._OrdCatlgNbr
        End Get
        Set
            Me.ReportPropertyChanging("OrdCatlgNbr")
            Me._OrdCatlgNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdCatlgNbr")
        End Set
    
    End Property
    Private _OrdCatlgNbr As String
    
    '''<summary>
    '''Manufacturer part number
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdMfgPartNbr() As String
    
        Get
            Return Me._OrdMfgPartNbr
        End Get
        Set
            Me.ReportPropertyChanging("OrdMfgPartNbr")
            Me._OrdMfgPartNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdMfgPartNbr")
        End Set
    
    End Property
    Private _OrdMfgPartNbr As String
    
    '''<summary>
    '''Product description
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdCdDesc() As String
    
        Get
            Return Me._OrdCdDesc
        End Get
        Set
            Me.ReportPropertyChanging("OrdCdDesc")
            Me._OrdCdDesc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdCdDesc")
        End Set
    
    End Property
    Private _OrdCdDesc As String
    
    '''<summary>
    '''Discount structure
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdProdLn() As String
    
        Get
            Return Me._OrdProdLn
        End Get
        Set
            Me.ReportPropertyChanging("OrdProdLn")
            Me._OrdProdLn = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdProdLn")
        End Set
    
    End Property
    Private _OrdProdLn As String
    
    '''<summary>
    '''Was the line built as requested in Will Build object
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdBldRequest() As System.Nullable(Of Boolean)
    
        Get
            Return Me._OrdBldRequest
        End Get
        Set
            Me.ReportPropertyChanging("OrdBldRequest")
            ' True, False and Nothing are three distinct stored states; Nothing is not treated as
            ' False.
            Me._OrdBldRequest = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldRequest")
        End Set
    
    End Property
    Private _OrdBldRequest As System.Nullable(Of Boolean)
    
    '''<summary>
    '''Date line was required to be built as requested in Will Build object
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdBldRequiredDt() As System.Nullable(Of Date)
    
        Get
            Return Me._OrdBldRequiredDt
        End Get
        Set
            Me.ReportPropertyChanging("OrdBldRequiredDt")
            Me._OrdBldRequiredDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldRequiredDt")
        End Set
    
    End Property
    Private _OrdBldRequiredDt As System.Nullable(Of Date)
    
    '''<summary>
    '''Remaining Required Quantity
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property TotReqQty() As System.Nullable(Of Integer)
    
        Get
            Return Me._TotReqQty
        End Get
        Set
            Me.ReportPropertyChanging("TotReqQty")
            ' TotReqQty is stored as supplied; nothing here computes it from the other quantities.
            Me._TotReqQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotReqQty")
        End Set
    
    End Property
    Private _TotReqQty As System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for FASDtlRequestInt in the schema.
    '''</summary>
    Public Shared Function CreateFASDtlRequestInt(ByVal orderFO As String, ByVal assemLineAbbrv As String, ByVal orderLineNum As String, ByVal orderLineSL As String, ByVal orderLineSS As String) As FASDtlRequestInt
        Dim newRequest As FASDtlRequestInt = New FASDtlRequestInt
        ' The setters run their guards here. Each string key field starts as Nothing, so a Nothing
        ' argument is skipped by the guard, never reaches SetValidValue, and the key stays
        ' Nothing.
        newRequest.OrderFO = orderFO
        newRequest.AssemLineAbbrv = assemLineAbbrv
        newRequest.OrderLineNum = orderLineNum
        newRequest.OrderLineSL = orderLineSL
        newRequest.OrderLineSS = orderLineSS
        ' The instance is detached; it must be added to or attached to a context before it can
        ' take part in a save. Every non-key member is still Nothing.
        Return newRequest
    End Function
    
End Class
