Option Strict Off
Option Explicit On


Imports System
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

Partial Public Class SEWOEntities01
    Inherits ObjectContext
    '''<summary>
    '''Initializes a new SEWOEntities01 object using the connection string found in the 'SEWOEntities01' section of the application configuration file.
    '''</summary>
    Public Sub New()
        ' This context serves every set below. "name=SEWOEntities01" makes Entity Framework read
        ' the connection string of that name from the application configuration file. The second
        ' argument names the entity container in the model. Each set name used in this class must
        ' exist in that container, or CreateObjectSet and AddObject throw.
        MyBase.New("name=SEWOEntities01", "SEWOEntities01")
        ' OnContextCreated runs last so that a partial implementation sees a fully built context.
        ' If no implementation exists, Visual Basic drops the call.
        Me.OnContextCreated()
    End Sub

    '''<summary>
    '''Initialize a new SEWOEntities01 object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        ' connectionString must be an entity connection string that carries the model metadata and
        ' provider, or a "name=" reference like the one above. A bare database connection string
        ' is not enough.
        MyBase.New(connectionString, "SEWOEntities01")
        Me.OnContextCreated()
    End Sub

    '''<summary>
    '''Initialize a new SEWOEntities01 object.
    '''</summary>
    Public Sub New(ByVal connection As EntityClient.EntityConnection)
        ' The metadata of this connection must describe a container named SEWOEntities01, as it
        ' does for the other constructors.
        MyBase.New(connection, "SEWOEntities01")
        Me.OnContextCreated()
    End Sub

#Region "Partial Methods"

    Partial Private Sub OnContextCreated()
    End Sub

#End Region

#Region "ObjectSet Properties"

    ''' <summary>
    ''' The seven ReasonLevel sets have singular names and the other sets have plural names. Each
    ''' string must match the entity set name exactly, so renaming one for consistency breaks the
    ''' lookup.
    ''' </summary>
    ReadOnly Property ReasonLevel1() As ObjectSet(Of ReasonLevel1)
        Get
            ' Each set is created on its first read and kept for the life of this context, so
            ' later reads return the same ObjectSet. Each context has its own sets.
            If _ReasonLevel1 Is Nothing Then
                _ReasonLevel1 = MyBase.CreateObjectSet(Of ReasonLevel1)("ReasonLevel1")
            End If
            Return _ReasonLevel1
        End Get
    End Property
    Private _ReasonLevel1 As ObjectSet(Of ReasonLevel1)

    ReadOnly Property ReasonLevel2() As ObjectSet(Of ReasonLevel2)
        Get
            If _ReasonLevel2 Is Nothing Then
                _ReasonLevel2 = MyBase.CreateObjectSet(Of ReasonLevel2)("ReasonLevel2")
            End If
            Return _ReasonLevel2
        End Get
    End Property
    Private _ReasonLevel2 As ObjectSet(Of ReasonLevel2)

    ReadOnly Property ReasonLevel3() As ObjectSet(Of ReasonLevel3)
        Get
            If _ReasonLevel3 Is Nothing Then
                _ReasonLevel3 = MyBase.CreateObjectSet(Of ReasonLevel3)("ReasonLevel3")
            End If
            Return _ReasonLevel3
        End Get
    End Property
    Private _ReasonLevel3 As ObjectSet(Of ReasonLevel3)

    ReadOnly Property ReasonLevel4() As ObjectSet(Of ReasonLevel4)
        Get
            If _ReasonLevel4 Is Nothing Then
                _ReasonLevel4 = MyBase.CreateObjectSet(Of ReasonLevel4)("ReasonLevel4")
            End If
            Return _ReasonLevel4
        End Get
    End Property
    Private _ReasonLevel4 As ObjectSet(Of ReasonLevel4)

    ReadOnly Property ReasonLevel5() As ObjectSet(Of ReasonLevel5)
        Get
            If _ReasonLevel5 Is Nothing Then
                _ReasonLevel5 = MyBase.CreateObjectSet(Of ReasonLevel5)("ReasonLevel5")
            End If
            Return _ReasonLevel5
        End Get
    End Property
    Private _ReasonLevel5 As ObjectSet(Of ReasonLevel5)

    ReadOnly Property ReasonLevel6() As ObjectSet(Of ReasonLevel6)
        Get
            If _ReasonLevel6 Is Nothing Then
                _ReasonLevel6 = MyBase.CreateObjectSet(Of ReasonLevel6)("ReasonLevel6")
            End If
            Return _ReasonLevel6
        End Get
    End Property
    Private _ReasonLevel6 As ObjectSet(Of ReasonLevel6)

    ReadOnly Property ReasonLevel7() As ObjectSet(Of ReasonLevel7)
        Get
            If _ReasonLevel7 Is Nothing Then
                _ReasonLevel7 = MyBase.CreateObjectSet(Of ReasonLevel7)("ReasonLevel7")
            End If
            Return _ReasonLevel7
        End Get
    End Property
    Private _ReasonLevel7 As ObjectSet(Of ReasonLevel7)

    ReadOnly Property DeliverToAssigneds() As ObjectSet(Of DeliverToAssigned)
        Get
            If _DeliverToAssigneds Is Nothing Then
                _DeliverToAssigneds = MyBase.CreateObjectSet(Of DeliverToAssigned)("DeliverToAssigneds")
            End If
            Return _DeliverToAssigneds
        End Get
    End Property
    Private _DeliverToAssigneds As ObjectSet(Of DeliverToAssigned)

    ReadOnly Property WOHeaders() As ObjectSet(Of WOHeader)
        Get
            If _WOHeaders Is Nothing Then
                _WOHeaders = MyBase.CreateObjectSet(Of WOHeader)("WOHeaders")
            End If
            Return _WOHeaders
        End Get
    End Property
    Private _WOHeaders As ObjectSet(Of WOHeader)

    ReadOnly Property WOParts() As ObjectSet(Of WOPart)
        Get
            If _WOParts Is Nothing Then
                _WOParts = MyBase.CreateObjectSet(Of WOPart)("WOParts")
            End If
            Return _WOParts
        End Get
    End Property
    Private _WOParts As ObjectSet(Of WOPart)

    ReadOnly Property WOPriorities() As ObjectSet(Of WOPriority)
        Get
            If _WOPriorities Is Nothing Then
                _WOPriorities = MyBase.CreateObjectSet(Of WOPriority)("WOPriorities")
            End If
            Return _WOPriorities
        End Get
    End Property
    Private _WOPriorities As ObjectSet(Of WOPriority)

    ReadOnly Property WOWorkCtrs() As ObjectSet(Of WOWorkCtr)
        Get
            If _WOWorkCtrs Is Nothing Then
                _WOWorkCtrs = MyBase.CreateObjectSet(Of WOWorkCtr)("WOWorkCtrs")
            End If
            Return _WOWorkCtrs
        End Get
    End Property
    Private _WOWorkCtrs As ObjectSet(Of WOWorkCtr)

    ReadOnly Property WORPTLogs() As ObjectSet(Of WORPTLog)
        Get
            If _WORPTLogs Is Nothing Then
                _WORPTLogs = MyBase.CreateObjectSet(Of WORPTLog)("WORPTLogs")
            End If
            Return _WORPTLogs
        End Get
    End Property
    Private _WORPTLogs As ObjectSet(Of WORPTLog)

    ReadOnly Property OEWorkcells() As ObjectSet(Of OEWorkcell)
        Get
            If _OEWorkcells Is Nothing Then
                _OEWorkcells = MyBase.CreateObjectSet(Of OEWorkcell)("OEWorkcells")
            End If
            Return _OEWorkcells
        End Get
    End Property
    Private _OEWorkcells As ObjectSet(Of OEWorkcell)

#End Region
#Region "AddTo Methods"

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel1(ByVal reasonLevel1 As ReasonLevel1)
        ' AddObject puts the entity in the Added state with a temporary key. No row is written
        ' until SaveChanges runs, so a duplicate key value is not caught here. The set name must
        ' be the same string the ReasonLevel1 property uses.
        MyBase.AddObject("ReasonLevel1", reasonLevel1)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel2(ByVal reasonLevel2 As ReasonLevel2)
        MyBase.AddObject("ReasonLevel2", reasonLevel2)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel3(ByVal reasonLevel3 As ReasonLevel3)
        MyBase.AddObject("ReasonLevel3", reasonLevel3)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel4(ByVal reasonLevel4 As ReasonLevel4)
        MyBase.AddObject("ReasonLevel4", reasonLevel4)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel5(ByVal reasonLevel5 As ReasonLevel5)
        MyBase.AddObject("ReasonLevel5", reasonLevel5)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel6(ByVal reasonLevel6 As ReasonLevel6)
        MyBase.AddObject("ReasonLevel6", reasonLevel6)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the ReasonLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReasonLevel7(ByVal reasonLevel7 As ReasonLevel7)
        MyBase.AddObject("ReasonLevel7", reasonLevel7)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the DeliverToAssigneds EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToDeliverToAssigneds(ByVal deliverToAssigned As DeliverToAssigned)
        ' AddObject adds the whole graph. A DeliverToAssigned whose WOHeader is set to a header
        ' this context does not track also adds that header as a new row.
        MyBase.AddObject("DeliverToAssigneds", deliverToAssigned)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the WOHeaders EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToWOHeaders(ByVal wOHeader As WOHeader)
        MyBase.AddObject("WOHeaders", wOHeader)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the WOParts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToWOParts(ByVal wOPart As WOPart)
        MyBase.AddObject("WOParts", wOPart)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the WOPriorities EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToWOPriorities(ByVal wOPriority As WOPriority)
        MyBase.AddObject("WOPriorities", wOPriority)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the WOWorkCtrs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToWOWorkCtrs(ByVal wOWorkCtr As WOWorkCtr)
        MyBase.AddObject("WOWorkCtrs", wOWorkCtr)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the WORPTLogs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToWORPTLogs(ByVal wORPTLog As WORPTLog)
        MyBase.AddObject("WORPTLogs", wORPTLog)
    End Sub

    '''<summary>
    '''Deprecated Method for adding a new object to the OEWorkcells EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToOEWorkcells(ByVal oEWorkcell As OEWorkcell)
        MyBase.AddObject("OEWorkcells", oEWorkcell)
    End Sub

#End Region

End Class
