' Maps the SECTModel OrderLine entity onto an Entity Framework EntityObject holding one order
' line's number, quantity, several required and optional strings, and several nullable dates, plus
' links to parent and child records. CreateOrderLine fills the key and the three required strings,
' and every other scalar starts as Nothing. Each scalar setter passes the value through
' StructuralObject.SetValidValue between ReportPropertyChanging and ReportPropertyChanged, with
' partial Changing and Changed hooks on either side, so the object context can track current and
' original values. Navigation properties store nothing themselves: they resolve through the
' RelationshipManager to at most one AssemblyLine and one SEOrder and to six child collections.
Imports System.Data.Objects.DataClasses

<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderLine"), Global.System.Serializable(), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class OrderLine
    Inherits Global.System.Data.Objects.DataClasses.EntityObject

    #Region " Factory Method "

    ''' <summary>
    ''' Returns a detached OrderLine with the four non-nullable properties set. Example:
    ''' CreateOrderLine(7, "100", "A", Nothing) assigns the key, OrderLineNum and OrderLineSL, then
    ''' throws when OrderLineSS receives Nothing, so no half-built object reaches the caller.
    ''' </summary>
    Public Shared Function CreateOrderLine(orderLineId As Integer, orderLineNum As String, orderLineSL As String, orderLineSS As String) As OrderLine
        Dim newOrderLine As OrderLine = New OrderLine
        ' Goes through the guarded key setter; with orderLineId = 0 the guard sees no change from
        ' the field's default and skips notification, leaving the key at 0.
        newOrderLine.OrderLineId = orderLineId
        newOrderLine.OrderLineNum = orderLineNum
        newOrderLine.OrderLineSL = orderLineSL
        newOrderLine.OrderLineSS = orderLineSS
        Return newOrderLine
    End Function

    #End Region

    #Region " Primitive Properties "

    ''' <summary>
    ''' EntityKeyProperty:=true makes OrderLineId the key the context uses for identity, so two
    ''' OrderLine objects with the same id cannot both be attached to one context.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineId() As Integer
        Get
            Return _OrderLineId
        End Get
        Set
            ' Only the key setter compares before writing: writing 12 over 12 raises nothing,
            ' whereas writing the same value to any other property here still reports a change to
            ' the tracker and to listeners.
            If (_OrderLineId <> value) Then
                OnOrderLineIdChanging(value)
                ' Reported before the write so the change tracker sees the value being replaced.
                ReportPropertyChanging("OrderLineId")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged.
                _OrderLineId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrderLineId")
                ' Runs after notification, so a body supplied in another part of this partial
                ' class sees the new value; without such a body the call does nothing.
                OnOrderLineIdChanged()
            End If
        End Set
    End Property
    Private _OrderLineId As Integer
    Partial Private Sub OnOrderLineIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnOrderLineIdChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineNum() As String
        Get
            Return _OrderLineNum
        End Get
        Set
            OnOrderLineNumChanging(value)
            ReportPropertyChanging("OrderLineNum")
            ' With isNullable false, Nothing throws here, after OnOrderLineNumChanging and
            ' ReportPropertyChanging have already run; an empty string passes.
            _OrderLineNum = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("OrderLineNum")
            OnOrderLineNumChanged()
        End Set
    End Property
    Private _OrderLineNum As String
    Partial Private Sub OnOrderLineNumChanging(value As String)
    End Sub
    Partial Private Sub OnOrderLineNumChanged()
    End Sub

    ''' <summary>
    ''' Nothing means no quantity is stored and passes through SetValidValue untouched, in line with
    ''' IsNullable:=true on the attribute.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineQty() As Global.System.Nullable(Of Integer)
        Get
            Return _OrderLineQty
        End Get
        Set
            OnOrderLineQtyChanging(value)
            ReportPropertyChanging("OrderLineQty")
            _OrderLineQty = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineQty")
            OnOrderLineQtyChanged()
        End Set
    End Property
    Private _OrderLineQty As Global.System.Nullable(Of Integer)
    Partial Private Sub OnOrderLineQtyChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnOrderLineQtyChanged()
    End Sub

    ''' <summary>
    ''' OrderLineSL, and OrderLineSS below, follow the same non-nullable string rule as
    ''' OrderLineNum, and CreateOrderLine requires both.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineSL() As String
        Get
            Return _OrderLineSL
        End Get
        Set
            OnOrderLineSLChanging(value)
            ReportPropertyChanging("OrderLineSL")
            _OrderLineSL = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("OrderLineSL")
            OnOrderLineSLChanged()
        End Set
    End Property
    Private _OrderLineSL As String
    Partial Private Sub OnOrderLineSLChanging(value As String)
    End Sub
    Partial Private Sub OnOrderLineSLChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineSS() As String
        Get
            Return _OrderLineSS
        End Get
        Set
            OnOrderLineSSChanging(value)
            ReportPropertyChanging("OrderLineSS")
            _OrderLineSS = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("OrderLineSS")
            OnOrderLineSSChanged()
        End Set
    End Property
    Private _OrderLineSS As String
    Partial Private Sub OnOrderLineSSChanging(value As String)
    End Sub
    Partial Private Sub OnOrderLineSSChanged()
    End Sub

    ''' <summary>
    ''' This date and the three after it are stored without range checks or ordering checks between
    ''' them, so an OrderLineShipDt earlier than OrderLineTargetDt is accepted.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineTargetDt() As Global.System.Nullable(Of Date)
        Get
            Return _OrderLineTargetDt
        End Get
        Set
            OnOrderLineTargetDtChanging(value)
            ReportPropertyChanging("OrderLineTargetDt")
            _OrderLineTargetDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineTargetDt")
            OnOrderLineTargetDtChanged()
        End Set
    End Property
    Private _OrderLineTargetDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnOrderLineTargetDtChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnOrderLineTargetDtChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineShipDt() As Global.System.Nullable(Of Date)
        Get
            Return _OrderLineShipDt
        End Get
        Set
            OnOrderLineShipDtChanging(value)
            ReportPropertyChanging("OrderLineShipDt")
            _OrderLineShipDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineShipDt")
            OnOrderLineShipDtChanged()
        End Set
    End Property
    Private _OrderLineShipDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnOrderLineShipDtChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnOrderLineShipDtChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineShippedDt() As Global.System.Nullable(Of Date)
        Get
            Return _OrderLineShippedDt
        End Get
        Set
            OnOrderLineShippedDtChanging(value)
            ReportPropertyChanging("OrderLineShippedDt")
            _OrderLineShippedDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineShippedDt")
            OnOrderLineShippedDtChanged()
        End Set
    End Property
    Private _OrderLineShippedDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnOrderLineShippedDtChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnOrderLineShippedDtChanged()
    End Sub

    ''' <summary>
    ''' OrderLineShipped is independent of OrderLineShippedDt: setting one never updates the other,
    ''' so keeping the two consistent falls to the caller.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineShipped() As Global.System.Nullable(Of Boolean)
        Get
            Return _OrderLineShipped
        End Get
        Set
            OnOrderLineShippedChanging(value)
            ReportPropertyChanging("OrderLineShipped")
            _OrderLineShipped = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineShipped")
            OnOrderLineShippedChanged()
        End Set
    End Property
    Private _OrderLineShipped As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnOrderLineShippedChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnOrderLineShippedChanged()
    End Sub

    ''' <summary>
    ''' Unlike the other strings in this entity, OrderLineSER is nullable and is not set by
    ''' CreateOrderLine, so it starts as Nothing.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineSER() As String
        Get
            Return _OrderLineSER
        End Get
        Set
            OnOrderLineSERChanging(value)
            ReportPropertyChanging("OrderLineSER")
            ' Passing true lets SetValidValue accept Nothing, matching IsNullable:=true on the
            ' attribute.
            _OrderLineSER = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OrderLineSER")
            OnOrderLineSERChanged()
        End Set
    End Property
    Private _OrderLineSER As String
    Partial Private Sub OnOrderLineSERChanging(value As String)
    End Sub
    Partial Private Sub OnOrderLineSERChanged()
    End Sub

    ''' <summary>
    ''' Like the other dates, Nothing clears this value, and any Date is otherwise stored as given.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineAssyStartDt() As Global.System.Nullable(Of Date)
        Get
            Return _OrderLineAssyStartDt
        End Get
        Set
            OnOrderLineAssyStartDtChanging(value)
            ReportPropertyChanging("OrderLineAssyStartDt")
            _OrderLineAssyStartDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineAssyStartDt")
            OnOrderLineAssyStartDtChanged()
        End Set
    End Property
    Private _OrderLineAssyStartDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnOrderLineAssyStartDtChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnOrderLineAssyStartDtChanged()
    End Sub

    #End Region

    #Region " Navigation Properties "

    ''' <summary>
    ''' Navigation to at most one AssemblyLine through FK_OrderLines_AssemblyLines; the plural role
    ''' name "AssemblyLines" is part of the lookup and must match the model exactly.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLines_AssemblyLines", "AssemblyLines"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AssemblyLine() As AssemblyLine
        Get
            ' Yields Nothing when no AssemblyLine is attached to this end of the association.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_OrderLines_AssemblyLines", "AssemblyLines").Value
        End Get
        Set(value As AssemblyLine)
            ' Assigning moves the line to the given AssemblyLine; Nothing detaches it from any
            ' assembly line.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_OrderLines_AssemblyLines", "AssemblyLines").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Gives access to the EntityReference so code can call Load or read the EntityKey of the
    ''' related AssemblyLine.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AssemblyLineReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of AssemblyLine)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssemblyLine)("SECTModel.FK_OrderLines_AssemblyLines", "AssemblyLines")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityReference(Of AssemblyLine))
            ' Setting Nothing is a no-op rather than clearing the link; assigning Nothing to
            ' AssemblyLine is what removes the relationship.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssemblyLine)("SECTModel.FK_OrderLines_AssemblyLines", "AssemblyLines", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Parent order link through FK_OrderLines_SEOrders, following the same reference pattern as
    ''' AssemblyLine with role name SEOrders.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLines_SEOrders", "SEOrders"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SEOrder() As SEOrder
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEOrder)("SECTModel.FK_OrderLines_SEOrders", "SEOrders").Value
        End Get
        Set(value As SEOrder)
            ' Assigning a different SEOrder changes, in memory, which order this line belongs to;
            ' the context persists that change when it saves.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEOrder)("SECTModel.FK_OrderLines_SEOrders", "SEOrders").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SEOrderReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of SEOrder)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SEOrder)("SECTModel.FK_OrderLines_SEOrders", "SEOrders")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityReference(Of SEOrder))
            ' Only a non-null EntityReference is initialized into the relationship manager;
            ' Nothing leaves the current SEOrder reference unchanged.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SEOrder)("SECTModel.FK_OrderLines_SEOrders", "SEOrders", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Add and Remove on the returned EntityCollection create or break FK_OrdSections_OrderLines
    ''' relationships for this line.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdSections_OrderLines", "OrdSections"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrdSections() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdSection)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdSection)("SECTModel.FK_OrdSections_OrderLines", "OrdSections")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdSection))
            ' The setter only initializes from a non-null collection; assigning Nothing is ignored
            ' and does not clear existing children.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdSection)("SECTModel.FK_OrdSections_OrderLines", "OrdSections", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' OrderLinesExt rows tied to this line by FK_OrderLinesExt_OrderLines; the collection allows
    ''' any number of them, including none.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLinesExt_OrderLines", "OrderLinesExt"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLinesExts() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLinesExt)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLinesExt)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLinesExt")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLinesExt))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLinesExt)("SECTModel.FK_OrderLinesExt_OrderLines", "OrderLinesExt", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' OrdLineAssocAssigned rows linked through FK_OrdLineAssocAssigned_OrderLines, read and
    ''' initialized the same way as the other child collections.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdLineAssocAssigned_OrderLines", "OrdLineAssocAssigned"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrdLineAssocAssigneds() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdLineAssocAssigned)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrdLineAssocAssigned")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdLineAssocAssigned))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_OrderLines", "OrdLineAssocAssigned", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' OrderLineComment also links to OrderFollowUpType through
    ''' FK_OrderLineComment_OrderFollowUpTypeId, so one comment can belong both to a line and to a
    ''' follow-up type; the two collections are separate associations and are maintained
    ''' independently.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderLines", "OrderLineComment"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineComments() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineComment)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLineComment")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineComment))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLines", "OrderLineComment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' OrderLineStat likewise has a second parent through FK_OrderLineStat_OrderFollowUpType, and
    ''' this collection reflects only the FK_OrderLineStat_OrderLines side.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderLines", "OrderLineStat"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineStats() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineStat)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLineStat")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineStat))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLineStat", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other navigation properties it has no backing field, so every read goes back
    ''' through the relationship manager.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExt_OrderLines", "OrdFASExt"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrdFASExts() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdFASExt)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdFASExt)("SECTModel.FK_OrdFASExt_OrderLines", "OrdFASExt")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrdFASExt))
            If (Not (value) Is Nothing) Then
                ' A non-null collection is attached under FK_OrdFASExt_OrderLines with role
                ' OrdFASExt; Nothing is ignored here too.
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdFASExt)("SECTModel.FK_OrdFASExt_OrderLines", "OrdFASExt", value)
            End If
        End Set
    End Property

    #End Region

End Class
