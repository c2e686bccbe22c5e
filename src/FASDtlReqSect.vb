' Maps one row of the FASDtlReqSect entity in the SECTModel conceptual model to an Entity
' Framework object whose key is seven members: OrderFO, AssemLineAbbrv, OrderLineNum, OrderLineSL,
' OrderLineSS, OrdSectsNum and OrdFASExtId. Every other member is nullable detail data. Each
' setter runs the same three steps: it notifies the change tracker, validates and stores the value
' through StructuralObject.SetValidValue, then notifies again. Key setters run those steps only
' when the value differs, while the others run them on every assignment. CreateFASDtlReqSect
' builds a detached instance with the seven key values set and every other member left at its
' default.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable lets a binary formatter copy the whole object. DataContract with IsReference set
''' makes the data contract serializer write each instance once and refer back to it, so a graph
''' that reaches the same entity twice still yields one shared object after deserialization.
''' EdmEntityType ties the class to the FASDtlReqSect type in SECTModel, which is how Entity
''' Framework matches query results to these properties.
''' </summary>
<Serializable()> _
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="FASDtlReqSect")> _
<DataContract(IsReference:=true)> _
Public Class FASDtlReqSect
    Inherits EntityObject
    
    '''<summary>
    '''Order Number to which the line/section belongs
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrderFO() As String
    
        Get
            ' Getters read the backing field directly and raise no notifications; string key
            ' members read as Nothing until the factory or a query sets them.
            Return Me._OrderFO
        End Get
        Set
            ' Entity Framework refuses changes to key members of an entity it already tracks, so
            ' this comparison turns a reassignment of the current key value into a no-op instead
            ' of a reported edit. VB compares Nothing as an empty string, so assigning Nothing to
            ' a key that is still Nothing also passes through silently.
            If (Me._OrderFO <> value) Then
                ' The changing notification must come before the field is written so the tracker
                ' can still read the original value. Writing first would leave it only the new
                ' value.
                Me.ReportPropertyChanging("OrderFO")
                ' With false as the second argument, SetValidValue throws a ConstraintException on
                ' Nothing, so a key that holds a value cannot be cleared. For example, if OrderFO
                ' holds "A1" and Nothing is assigned, the guard passes, this call throws, and the
                ' field keeps "A1".
                Me._OrderFO = StructuralObject.SetValidValue(value, false)
                ' The changed notification after the write marks the property modified for the
                ' next save and raises PropertyChanged for listeners.
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    
    End Property
    ''' <summary>
    ''' DataMember sits on the property, so the data contract serializer goes through the setter and
    ''' its checks, while binary formatting copies this field directly.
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
            ' Non-key setters have no equality guard, so assigning the value a property already
            ' holds still reports a change and marks the property modified.
            Me.ReportPropertyChanging("OrderJobName")
            ' True permits Nothing, in line with IsNullable on the attribute, so clearing the job
            ' name is accepted and stored as Nothing.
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
            ' This is the second of the seven key members. Only all seven together identify a row,
            ' so two instances that differ only here are distinct entities.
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
            ' OrderLineNum, OrderLineSL and OrderLineSS are separate string keys and are compared
            ' as text, not as numbers, so "1" and "01" are different key values.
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
            Me.ReportPropertyChanging("FASOrdQty")
            ' The Nullable(Of Integer) overload of SetValidValue takes no nullability flag and
            ' stores Nothing as given.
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
            ' The order, complete and unfilled quantities are set independently, and nothing here
            ' derives one from the others. A caller that changes FASCmplQty must also update
            ' FASUnfilledQty if the two are meant to agree.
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
            Me.ReportPropertyChanging("FASDueDt")
            ' Dates are stored exactly as given, time of day included; nothing here truncates them
            ' to a calendar date.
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
    '''Units required for shipment
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMember()> _
    Public Property OrdBldReqShipSpt() As System.Nullable(Of Integer)
    
        Get
            Return Me._OrdBldReqShipSpt
        End Get
        Set
            Me.ReportPropertyChanging("OrdBldReqShipSpt")
            ' OrdBldReqShipSpt exists on this entity only; FASDtlRequestInt has no such member.
            Me._OrdBldReqShipSpt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldReqShipSpt")
        End Set
    
    End Property
    Private _OrdBldReqShipSpt As System.Nullable(Of Integer)
    
    '''<summary>
    '''PK
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrdSectsNum() As Integer
    
        Get
            Return Me._OrdSectsNum
        End Get
        Set
            ' OrdSectsNum is an Integer key, so the guard compares numerically. A new instance
            ' starts at the Integer default, and assigning that same value is skipped without any
            ' notification.
            If (Me._OrdSectsNum <> value) Then
                Me.ReportPropertyChanging("OrdSectsNum")
                Me._OrdSectsNum = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsNum")
            End If
        End Set
    
    End Property
    Private _OrdSectsNum As Integer
    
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
            ' A nullable Boolean holds three states, and Nothing is kept as Nothing rather than
            ' being read as False.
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
            ' TotReqQty is stored as supplied and is not recomputed from FASOrdQty, FASCmplQty or
            ' FASUnfilledQty here.
            Me._TotReqQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotReqQty")
        End Set
    
    End Property
    Private _TotReqQty As System.Nullable(Of Integer)
    
    '''<summary>
    '''Extraction Id for the table
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMember()> _
    Public Property OrdFASExtId() As Integer
    
        Get
            Return Me._OrdFASExtId
        End Get
        Set
            ' OrdFASExtId is the last key member, so rows with identical order and line values but
            ' different values here coexist as separate entities.
            If (Me._OrdFASExtId <> value) Then
                Me.ReportPropertyChanging("OrdFASExtId")
                Me._OrdFASExtId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdFASExtId")
            End If
        End Set
    
    End Property
    Private _OrdFASExtId As Integer
    
    '''<summary>
    '''There are no comments for FASDtlReqSect in the schema.
    '''</summary>
    Public Shared Function CreateFASDtlReqSect(ByVal orderFO As String, ByVal assemLineAbbrv As String, ByVal orderLineNum As String, ByVal orderLineSL As String, ByVal orderLineSS As String, ByVal ordSectsNum As Integer, ByVal ordFASExtId As Integer) As FASDtlReqSect
        ' The assignments go through the property setters, not the fields, so the key guards
        ' apply. On a fresh instance every string key field is Nothing, so a Nothing argument
        ' fails the guard and never reaches SetValidValue, leaving that key Nothing without an
        ' exception.
        Dim newSect As FASDtlReqSect = New FASDtlReqSect
        newSect.OrderFO = orderFO
        newSect.AssemLineAbbrv = assemLineAbbrv
        newSect.OrderLineNum = orderLineNum
        newSect.OrderLineSL = orderLineSL
        newSect.OrderLineSS = orderLineSS
        newSect.OrdSectsNum = ordSectsNum
        newSect.OrdFASExtId = ordFASExtId
        ' The object is not added to any context here; the caller must add or attach it before a
        ' save can include it. Every nullable member is still Nothing.
        Return newSect
    End Function
    
End Class
