' Defines the Entity Framework entity for the SECTModel OrderLinesExt type. It has an Int32 key,
' nullable string, Decimal, Int64 and DateTime columns, and one navigation to OrderLine through
' FK_OrderLinesExt_OrderLines. Every scalar setter runs ReportPropertyChanging,
' StructuralObject.SetValidValue and ReportPropertyChanged in that order, which lets an attached
' ObjectContext record original values and mark columns modified for SaveChanges. Only the key
' setter compares values before notifying; the others notify on every assignment. The navigation
' pair works through the RelationshipManager rather than a field, so its relationship and role
' strings must match the model.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderLinesExt"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class OrderLinesExt
    Inherits EntityObject
    
    '''<summary>
    ''' Create a new OrderLinesExt object.
    '''</summary>
    '''<param name="orderLineExtId">Initial value of OrderLineExtId.</param>
    Public Shared Function CreateOrderLinesExt(ByVal orderLineExtId As Global.System.Int32) As OrderLinesExt
        ' Only OrderLineExtId is assigned. All other scalars are nullable and begin as Nothing,
        ' and the OrderLine link starts empty until a caller sets it.
        Dim newOrderLinesExt As OrderLinesExt = New OrderLinesExt()
        newOrderLinesExt.OrderLineExtId = orderLineExtId
        Return newOrderLinesExt
    End Function
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineExtId() As Global.System.Int32
        Get
            Return Me._OrderLineExtId
        End Get
        Set
            ' Comparing first means that deserialization or binding which re-sends the current key
            ' raises no notifications. Only a genuine change reaches ReportPropertyChanging, where
            ' a tracked entity refuses key edits.
            If (Me._OrderLineExtId <> value) Then
                Me.ReportPropertyChanging("OrderLineExtId")
                Me._OrderLineExtId = StructuralObject.SetValidValue(value)
                ' Raised only after the field holds the new value, so handlers that read
                ' OrderLineExtId see the update.
                Me.ReportPropertyChanged("OrderLineExtId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The key's backing field. Code inside the class that writes it directly would skip the change
    ''' notifications and the tracker would not see the change.
    ''' </summary>
    Private _OrderLineExtId As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSER() As Global.System.String
        Get
            Return Me._OrderLineSER
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineSER")
            ' Passing true as isNullable lets Nothing through. This setter does no trimming and no
            ' length check, so the text is stored exactly as given.
            Me._OrderLineSER = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineBook() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            ' Returned as Nullable(Of Decimal). In VB, arithmetic with a Nothing operand yields
            ' Nothing, so OrderLineBook - OrderLineNet with Book 100 and Net Nothing gives
            ' Nothing, not 100.
            Return Me._OrderLineBook
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineBook")
            ' There is no sign or range check, so zero and negative amounts are stored as given.
            Me._OrderLineBook = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineBook")
        End Set
    End Property
    Private _OrderLineBook As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineNet() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._OrderLineNet
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineNet")
            ' Independent of OrderLineBook. Setting one never recomputes the other, so any
            ' relationship between the two amounts is left to callers.
            Me._OrderLineNet = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineNet")
        End Set
    End Property
    Private _OrderLineNet As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineOrgTargetDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineOrgTargetDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineOrgTargetDt")
            ' Any DateTime or Nothing is accepted. The setter does not compare the value with
            ' OrderLineCurTargetDt or with the other date columns.
            Me._OrderLineOrgTargetDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgTargetDt")
        End Set
    End Property
    Private _OrderLineOrgTargetDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineOrgShipDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineOrgShipDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineOrgShipDt")
            ' Each date setter notifies on every assignment, including an unchanged value, so a
            ' bound UI may receive redundant change events.
            Me._OrderLineOrgShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgShipDt")
        End Set
    End Property
    Private _OrderLineOrgShipDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineOrgAssyStDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineOrgAssyStDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineOrgAssyStDt")
            ' OrderLineOrgAssyStDt, OrderLineCurAssyStDt and OrderLineActAssyStDt are three
            ' separate columns. No code here copies one into another or enforces an order between
            ' them.
            Me._OrderLineOrgAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgAssyStDt")
        End Set
    End Property
    Private _OrderLineOrgAssyStDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCurAssyStDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineCurAssyStDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCurAssyStDt")
            ' A comparison involving a Nothing date yields Nothing in VB, and an If treats that as
            ' False. With Cur set and Act Nothing, Cur > Act does not take the True branch.
            Me._OrderLineCurAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCurAssyStDt")
        End Set
    End Property
    Private _OrderLineCurAssyStDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineActAssyStDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineActAssyStDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineActAssyStDt")
            Me._OrderLineActAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineActAssyStDt")
        End Set
    End Property
    Private _OrderLineActAssyStDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineOrgEngrRelDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineOrgEngrRelDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineOrgEngrRelDt")
            ' The three engineering release dates are independent in the same way. Each one
            ' changes only through its own setter.
            Me._OrderLineOrgEngrRelDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgEngrRelDt")
        End Set
    End Property
    Private _OrderLineOrgEngrRelDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCurEngrRelDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineCurEngrRelDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCurEngrRelDt")
            Me._OrderLineCurEngrRelDt = StructuralObject.SetValidValue(value)
            ' Like every nullable date here, this one is saved as a database null when left as
            ' Nothing. It is not filled with a default.
            Me.ReportPropertyChanged("OrderLineCurEngrRelDt")
        End Set
    End Property
    Private _OrderLineCurEngrRelDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineActEngrRelDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineActEngrRelDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineActEngrRelDt")
            Me._OrderLineActEngrRelDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineActEngrRelDt")
        End Set
    End Property
    Private _OrderLineActEngrRelDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineNB4Dt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' Using Nullable(Of DateTime) keeps an unset date distinct from DateTime.MinValue,
            ' which a non-nullable property would have to hold instead.
            Return Me._OrderLineNB4Dt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineNB4Dt")
            Me._OrderLineNB4Dt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineNB4Dt")
        End Set
    End Property
    Private _OrderLineNB4Dt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineMechClpx() As Global.System.String
        Get
            Return Me._OrderLineMechClpx
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineMechClpx")
            ' Held as free text with Nothing allowed. This class checks the value against no list
            ' of permitted values.
            Me._OrderLineMechClpx = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineMechClpx")
        End Set
    End Property
    Private _OrderLineMechClpx As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineElecClpx() As Global.System.String
        Get
            Return Me._OrderLineElecClpx
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineElecClpx")
            ' Written through the same nullable-string path as OrderLineMechClpx. The two values
            ' are stored and notified separately.
            Me._OrderLineElecClpx = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineElecClpx")
        End Set
    End Property
    Private _OrderLineElecClpx As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineEngrGrp() As Global.System.String
        Get
            Return Me._OrderLineEngrGrp
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineEngrGrp")
            ' No normalization happens here, so differences in case or surrounding spaces are kept
            ' as given.
            Me._OrderLineEngrGrp = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineEngrGrp")
        End Set
    End Property
    Private _OrderLineEngrGrp As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineEngComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            ' Nullable(Of Int64) holds values beyond the Int32 range. Code that copies it into an
            ' Integer must check HasValue and the range, because converting Nothing or an
            ' out-of-range value fails.
            Return Me._OrderLineEngComposite
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineEngComposite")
            ' SetValidValue returns the Int64 unchanged, and Nothing passes through because the
            ' property type is nullable.
            Me._OrderLineEngComposite = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineEngComposite")
        End Set
    End Property
    Private _OrderLineEngComposite As Global.System.Nullable(Of Global.System.Int64)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLinePeltCode() As Global.System.String
        Get
            Return Me._OrderLinePeltCode
        End Get
        Set
            Me.ReportPropertyChanging("OrderLinePeltCode")
            ' Stored verbatim through SetValidValue(value, true), with Nothing allowed and no
            ' length check in this class.
            Me._OrderLinePeltCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLinePeltCode")
        End Set
    End Property
    Private _OrderLinePeltCode As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineCurTargetDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineCurTargetDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineCurTargetDt")
            ' A separate column from OrderLineOrgTargetDt. Setting this date leaves that one
            ' untouched, and the reverse also holds.
            Me._OrderLineCurTargetDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCurTargetDt")
        End Set
    End Property
    Private _OrderLineCurTargetDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLinesExt_OrderLines", "OrderLine")>  _
    Public Property OrderLine() As OrderLine
        Get
            ' Follows FK_OrderLinesExt_OrderLines to the related OrderLine. The result is Nothing
            ' when that OrderLine is not in memory and the context does not load it on access.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLine").Value
        End Get
        Set
            ' Assigning a different OrderLine moves this row's link, and assigning Nothing removes
            ' it. The context updates the OrderLine side to match.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLine").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As EntityReference(Of OrderLine)
        Get
            ' Hands back the EntityReference itself. Callers can call Load, or read EntityKey to
            ' learn the OrderLine's key, without fetching the row.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLine")
        End Get
        Set
            ' Assigning Nothing does nothing here, so this setter cannot clear the link. Setting
            ' OrderLine to Nothing does that.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches a reference that arrived through
                ' serialization to this entity's RelationshipManager, under the named relationship
                ' and role.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLine", value)
            End If
        End Set
    End Property
    
End Class
