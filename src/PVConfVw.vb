' Holds one row of the SE0085VMSModel entity type PVConfVw as an Entity Framework EntityObject,
' with plant, assembly-line, order-line, order-section, order, product-version, V-point and
' document fields in one flat object. Eighteen non-nullable properties together form the entity
' key, and the shared factory assigns exactly those eighteen. The other twelve are nullable and
' are left at their defaults until a caller sets them. Every setter writes through
' ReportPropertyChanging, then StructuralObject.SetValidValue, then ReportPropertyChanged, so the
' base class's change tracking sees the old value before it is replaced and the new one after.
' Option Strict Off allows implicit narrowing conversions and late binding in this file, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Runtime.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PVConfVw"),  _
 [Serializable](),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class PVConfVw
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PVConfVw object.
    '''</summary>
    '''<param name="SEPlantId">Initial value of the SEPlantId property.</param>
    '''<param name="AssemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="OrderLineId">Initial value of the OrderLineId property.</param>
    '''<param name="OrderLineNum">Initial value of the OrderLineNum property.</param>
    '''<param name="OrderLineSL">Initial value of the OrderLineSL property.</param>
    '''<param name="OrderLineSS">Initial value of the OrderLineSS property.</param>
    '''<param name="OrdSectsId">Initial value of the OrdSectsId property.</param>
    '''<param name="OrdSectsNum">Initial value of the OrdSectsNum property.</param>
    '''<param name="OrderId">Initial value of the OrderId property.</param>
    '''<param name="OrderFO">Initial value of the OrderFO property.</param>
    '''<param name="ProdVerId">Initial value of the ProdVerId property.</param>
    '''<param name="VPointId">Initial value of the VPointId property.</param>
    '''<param name="VPointComposite">Initial value of the VPointComposite property.</param>
    '''<param name="VPointName">Initial value of the VPointName property.</param>
    '''<param name="VPointDescription">Initial value of the VPointDescription property.</param>
    '''<param name="DocumentId">Initial value of the DocumentId property.</param>
    '''<param name="DocumentNum">Initial value of the DocumentNum property.</param>
    '''<param name="DocumentRev">Initial value of the DocumentRev property.</param>
    Public Shared Function CreatePVConfVw(ByVal sEPlantId As Global.System.Int32, ByVal assemLineId As Global.System.Int32, ByVal orderLineId As Global.System.Int32, ByVal orderLineNum As Global.System.String, ByVal orderLineSL As Global.System.String, ByVal orderLineSS As Global.System.String, ByVal ordSectsId As Global.System.Int32, ByVal ordSectsNum As Global.System.Int32, ByVal orderId As Global.System.Int32, ByVal orderFO As Global.System.String, ByVal prodVerId As Global.System.Int32, ByVal vPointId As Global.System.Int32, ByVal vPointComposite As Global.System.Int64, ByVal vPointName As Global.System.String, ByVal vPointDescription As Global.System.String, ByVal documentId As Global.System.Int32, ByVal documentNum As Global.System.String, ByVal documentRev As Global.System.String) As PVConfVw
        ' Builds a detached entity by assigning all eighteen key properties, one per parameter in
        ' the same order as the property declarations below. The new object has no EntityKey yet,
        ' so the setters only raise change events here; nothing is tracked until a context takes
        ' the object.
        Dim entity As PVConfVw = New PVConfVw()
        ' Each assignment goes through the public setter rather than the backing field, so the
        ' equality guard and SetValidValue both run. For example, sEPlantId = 3 differs from the
        ' field's initial 0, so both events fire and _SEPlantId becomes 3. With sEPlantId = 0 the
        ' guard skips the block, and the field still ends up 0.
        entity.SEPlantId = sEPlantId
        entity.AssemLineId = assemLineId
        entity.OrderLineId = orderLineId
        entity.OrderLineNum = orderLineNum
        entity.OrderLineSL = orderLineSL
        entity.OrderLineSS = orderLineSS
        entity.OrdSectsId = ordSectsId
        entity.OrdSectsNum = ordSectsNum
        entity.OrderId = orderId
        entity.OrderFO = orderFO
        entity.ProdVerId = prodVerId
        entity.VPointId = vPointId
        ' VPointComposite is the only Int64 key part, so this parameter must stay Long to match
        ' the property and its EDM mapping.
        entity.VPointComposite = vPointComposite
        entity.VPointName = vPointName
        entity.VPointDescription = vPointDescription
        entity.DocumentId = documentId
        entity.DocumentNum = documentNum
        entity.DocumentRev = documentRev
        ' The returned entity belongs to no ObjectContext; it must be attached or added before
        ' changes to it are tracked or saved.
        Return entity
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantId() As Global.System.Int32
        Get
            ' Getters of value-type and string properties return the backing field directly, with
            ' no conversion or validation.
            Return Me._SEPlantId
        End Get
        Set
            ' Key setters compare before reporting, so assigning a property the value it already
            ' holds raises no events and records no modification. Entity Framework rejects changes
            ' to a key property once the entity has an EntityKey. This guard lets an identical key
            ' value be re-assigned on a tracked object without error.
            If (Me._SEPlantId <> value) Then
                ' The literal must match the EDM property name exactly, because the base class
                ' uses it to find the member in change tracking. Renaming the property without
                ' changing this string breaks change reporting.
                Me.ReportPropertyChanging("SEPlantId")
                ' For an Int32, SetValidValue returns the value unchanged, so every setter keeps
                ' the same three-step shape whatever the type.
                Me._SEPlantId = StructuralObject.SetValidValue(value)
                ' Raised only after the field is written, so listeners and the state manager read
                ' the new value; reporting before the assignment would expose the stale one.
                Me.ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Written by the binary formatter because the class is marked Serializable. Data-contract
    ''' serialization instead goes through the DataMember-marked property.
    ''' </summary>
    Private _SEPlantId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineId() As Global.System.Int32
        Get
            Return Me._AssemLineId
        End Get
        Set
            ' Two PVConfVw objects denote the same entity only when all eighteen key values match.
            ' A change to any single part, such as AssemLineId, gives the object a different
            ' identity.
            If (Me._AssemLineId <> value) Then
                Me.ReportPropertyChanging("AssemLineId")
                Me._AssemLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssemLineId")
            End If
        End Set
    End Property
    Private _AssemLineId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineId() As Global.System.Int32
        Get
            Return Me._OrderLineId
        End Get
        Set
            If (Me._OrderLineId <> value) Then
                Me.ReportPropertyChanging("OrderLineId")
                Me._OrderLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineId")
            End If
        End Set
    End Property
    Private _OrderLineId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineNum() As Global.System.String
        Get
            Return Me._OrderLineNum
        End Get
        Set
            ' VB string inequality compares characters, not references, so a separate String
            ' instance with the same text leaves the guard closed and raises no events.
            If (Me._OrderLineNum <> value) Then
                Me.ReportPropertyChanging("OrderLineNum")
                ' The false argument marks the property as non-nullable, so SetValidValue throws a
                ' ConstraintException if Nothing reaches this call. Nullable string properties
                ' pass true instead.
                Me._OrderLineNum = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    End Property
    Private _OrderLineNum As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineQty() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' The result can have HasValue False, meaning no quantity is stored, so callers must
            ' check HasValue before reading Value.
            Return Me._OrderLineQty
        End Get
        Set
            ' Nullable setters have no equality guard. Every assignment, even of the current
            ' value, raises both events, and on a tracked entity it marks the property modified,
            ' which includes it in the next SaveChanges update.
            Me.ReportPropertyChanging("OrderLineQty")
            Me._OrderLineQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    ''' <summary>
    ''' Stays without a value until set, because the factory never assigns non-key properties.
    ''' </summary>
    Private _OrderLineQty As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSL() As Global.System.String
        Get
            Return Me._OrderLineSL
        End Get
        Set
            If (Me._OrderLineSL <> value) Then
                Me.ReportPropertyChanging("OrderLineSL")
                ' Same non-null rule as the other key strings: SetValidValue rejects Nothing for
                ' OrderLineSL.
                Me._OrderLineSL = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    End Property
    Private _OrderLineSL As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSS() As Global.System.String
        Get
            Return Me._OrderLineSS
        End Get
        Set
            If (Me._OrderLineSS <> value) Then
                Me.ReportPropertyChanging("OrderLineSS")
                ' OrderLineSS follows the same guarded pattern, so assigning its current text back
                ' is a no-op.
                Me._OrderLineSS = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    End Property
    Private _OrderLineSS As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineShipDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrderLineShipDt
        End Get
        Set
            ' A nullable DateTime passes through SetValidValue unchanged, so whatever Kind the
            ' caller supplies is stored as given.
            Me.ReportPropertyChanging("OrderLineShipDt")
            Me._OrderLineShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSER() As Global.System.String
        Get
            Return Me._OrderLineSER
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineSER")
            ' Passing true permits Nothing, so OrderLineSER can be cleared, unlike the key
            ' strings.
            Me._OrderLineSER = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As Global.System.Int32
        Get
            Return Me._OrdSectsId
        End Get
        Set
            If (Me._OrdSectsId <> value) Then
                Me.ReportPropertyChanging("OrdSectsId")
                ' OrdSectsId and OrdSectsNum are separate key parts. For example, an entity with
                ' OrdSectsId 7 and OrdSectsNum 2 has a different key from one with 7 and 3.
                Me._OrdSectsId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsNum() As Global.System.Int32
        Get
            Return Me._OrdSectsNum
        End Get
        Set
            If (Me._OrdSectsNum <> value) Then
                Me.ReportPropertyChanging("OrdSectsNum")
                Me._OrdSectsNum = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsNum")
            End If
        End Set
    End Property
    Private _OrdSectsNum As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsProdNum() As Global.System.String
        Get
            Return Me._OrdSectsProdNum
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsProdNum")
            ' OrdSectsProdNum is optional text, so Nothing is stored as a legitimate value and
            ' raises the usual events.
            Me._OrdSectsProdNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderId() As Global.System.Int32
        Get
            Return Me._OrderId
        End Get
        Set
            If (Me._OrderId <> value) Then
                Me.ReportPropertyChanging("OrderId")
                ' OrderId is an Int32 key part, so the same guard applies: setting it to its
                ' current value on a tracked entity does nothing.
                Me._OrderId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderId")
            End If
        End Set
    End Property
    Private _OrderId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderFO() As Global.System.String
        Get
            Return Me._OrderFO
        End Get
        Set
            If (Me._OrderFO <> value) Then
                Me.ReportPropertyChanging("OrderFO")
                ' OrderFO is a key string, so Nothing is rejected here just as it is for the other
                ' key text fields.
                Me._OrderFO = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    End Property
    Private _OrderFO As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderJobName() As Global.System.String
        Get
            Return Me._OrderJobName
        End Get
        Set
            Me.ReportPropertyChanging("OrderJobName")
            ' OrderJobName accepts Nothing, and with no guard, re-assigning the same name still
            ' reports a change.
            Me._OrderJobName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerNonConfExist() As Global.System.Nullable(Of Boolean)
        Get
            ' Tri-state result: True, False, or no value, where no value is distinct from False.
            Return Me._ProdVerNonConfExist
        End Get
        Set
            ' No guard here, so writing False over False still marks this flag modified on a
            ' tracked entity.
            Me.ReportPropertyChanging("ProdVerNonConfExist")
            Me._ProdVerNonConfExist = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerNonConfExist")
        End Set
    End Property
    Private _ProdVerNonConfExist As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerRv() As Global.System.Byte()
        Get
            ' A byte array is a mutable reference, so the getter goes through GetValidValue, which
            ' returns a copy. Editing the returned array neither alters the stored bytes nor
            ' notifies the tracker, so assign a whole new array to change the value.
            Return StructuralObject.GetValidValue(Me._ProdVerRv)
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerRv")
            ' Passing true accepts Nothing. Arrays are never compared before reporting, so any
            ' assignment, including the same contents, counts as a change.
            Me._ProdVerRv = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerRv")
        End Set
    End Property
    ''' <summary>
    ''' Never returned directly; reads go through the copying getter above.
    ''' </summary>
    Private _ProdVerRv As Global.System.Byte()
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdVerId() As Global.System.Int32
        Get
            Return Me._ProdVerId
        End Get
        Set
            If (Me._ProdVerId <> value) Then
                Me.ReportPropertyChanging("ProdVerId")
                ' ProdVerId is a key part, so its value comes from the factory, and changing it
                ' afterwards on an attached entity is refused by the framework.
                Me._ProdVerId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProdVerId")
            End If
        End Set
    End Property
    Private _ProdVerId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerUpdatedLogin() As Global.System.String
        Get
            Return Me._ProdVerUpdatedLogin
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerUpdatedLogin")
            ' ProdVerUpdatedLogin is nullable text, so SetValidValue lets Nothing through.
            Me._ProdVerUpdatedLogin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerUpdatedLogin")
        End Set
    End Property
    Private _ProdVerUpdatedLogin As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerUpdatedDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ProdVerUpdatedDt
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerUpdatedDt")
            ' ProdVerUpdatedDt is a nullable timestamp; assigning Nothing clears it and still
            ' raises both events.
            Me._ProdVerUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerUpdatedDt")
        End Set
    End Property
    Private _ProdVerUpdatedDt As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProdVerComments() As Global.System.String
        Get
            Return Me._ProdVerComments
        End Get
        Set
            Me.ReportPropertyChanging("ProdVerComments")
            ' ProdVerComments accepts Nothing, like the other optional strings.
            Me._ProdVerComments = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProdVerComments")
        End Set
    End Property
    Private _ProdVerComments As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointId() As Global.System.Int32
        Get
            Return Me._VPointId
        End Get
        Set
            If (Me._VPointId <> value) Then
                Me.ReportPropertyChanging("VPointId")
                ' VPointId is an Int32 key part that sits alongside the Int64 VPointComposite, and
                ' both must match for two entities to be the same.
                Me._VPointId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("VPointId")
            End If
        End Set
    End Property
    Private _VPointId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointComposite() As Global.System.Int64
        Get
            Return Me._VPointComposite
        End Get
        Set
            ' Compared as Long, so a value must differ in its full 64 bits to pass the guard.
            If (Me._VPointComposite <> value) Then
                Me.ReportPropertyChanging("VPointComposite")
                Me._VPointComposite = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("VPointComposite")
            End If
        End Set
    End Property
    Private _VPointComposite As Global.System.Int64
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointName() As Global.System.String
        Get
            Return Me._VPointName
        End Get
        Set
            If (Me._VPointName <> value) Then
                Me.ReportPropertyChanging("VPointName")
                ' VPointName is a key string, so Nothing is rejected once the guard lets a new
                ' value through.
                Me._VPointName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("VPointName")
            End If
        End Set
    End Property
    Private _VPointName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VPointDescription() As Global.System.String
        Get
            Return Me._VPointDescription
        End Get
        Set
            If (Me._VPointDescription <> value) Then
                Me.ReportPropertyChanging("VPointDescription")
                ' VPointDescription is a key string too, so it must hold text, and it takes part
                ' in entity identity like the other key parts.
                Me._VPointDescription = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("VPointDescription")
            End If
        End Set
    End Property
    Private _VPointDescription As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentId() As Global.System.Int32
        Get
            Return Me._DocumentId
        End Get
        Set
            If (Me._DocumentId <> value) Then
                Me.ReportPropertyChanging("DocumentId")
                ' DocumentId is one of three document key parts, together with DocumentNum and
                ' DocumentRev.
                Me._DocumentId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DocumentId")
            End If
        End Set
    End Property
    Private _DocumentId As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentNum() As Global.System.String
        Get
            Return Me._DocumentNum
        End Get
        Set
            If (Me._DocumentNum <> value) Then
                Me.ReportPropertyChanging("DocumentNum")
                ' DocumentNum is a key string and uses the same guarded, non-null write as the
                ' other key text fields.
                Me._DocumentNum = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DocumentNum")
            End If
        End Set
    End Property
    Private _DocumentNum As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentRev() As Global.System.String
        Get
            Return Me._DocumentRev
        End Get
        Set
            If (Me._DocumentRev <> value) Then
                Me.ReportPropertyChanging("DocumentRev")
                ' DocumentRev is part of the key, so on a tracked entity a different revision
                ' cannot be written in place. A row with a different revision is a separate
                ' entity.
                Me._DocumentRev = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DocumentRev")
            End If
        End Set
    End Property
    Private _DocumentRev As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentName() As Global.System.String
        Get
            Return Me._DocumentName
        End Get
        Set
            Me.ReportPropertyChanging("DocumentName")
            ' DocumentName is optional text outside the key, so it can be changed freely, and
            ' every assignment is reported.
            Me._DocumentName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DocumentName")
        End Set
    End Property
    Private _DocumentName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentEffDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._DocumentEffDt
        End Get
        Set
            Me.ReportPropertyChanging("DocumentEffDt")
            ' DocumentEffDt is a nullable date with no guard, so even re-assigning the current
            ' date marks it modified.
            Me._DocumentEffDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentEffDt")
        End Set
    End Property
    ''' <summary>
    ''' Last of the twelve nullable fields; it stays without a value unless a caller sets
    ''' DocumentEffDt after creating the entity.
    ''' </summary>
    Private _DocumentEffDt As Global.System.Nullable(Of Global.System.DateTime)
    
End Class
