Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure

''' <summary>
''' Database-first context: the entity model comes from the mapping metadata named in the connection
''' string, not from these classes. Each instance tracks the entities it loads, so it should be
''' short-lived and used from one thread at a time. Dispose it when done so its connection is
''' released.
''' </summary>
Public Class SE0085VMSEntities1
    Inherits DbContext

    ''' <summary>
    ''' The "name=" form makes Entity Framework look the key up in the application's configuration
    ''' file. If no connection string with that key exists, it throws rather than falling back to a
    ''' database named by convention. The entry must be an EntityClient connection string that
    ''' carries the model metadata. With a plain provider connection string, Entity Framework tries
    ''' to build the model by Code First instead, and the override below throws on first use.
    ''' </summary>
    Public Sub New()
        ' The base constructor stores only the connection string key and does not open a database
        ' connection or build the model. Both happen lazily, on the first query, Find, Add or
        ' SaveChanges. The set properties below are assigned during this MyBase.New call, so they
        ' are already filled when any later statement in this constructor runs.
        MyBase.New("name=SE0085VMSEntities1")
    End Sub

    ''' <summary>
    ''' Entity Framework calls this only when it is about to infer a model from the classes by Code
    ''' First. Throwing here turns a misconfigured connection string into an immediate, visible
    ''' error. Without it, Entity Framework would silently build a model that may not match the
    ''' existing tables and views. Mapping changes belong in the model metadata, not in this method.
    ''' </summary>
    Protected Overrides Sub OnModelCreating(ByVal modelBuilder As DbModelBuilder)
        ' Model creation is deferred, so this exception is raised by the first operation that
        ' needs the model, such as a query or Add, and not while the constructor runs. Any
        ' statement placed above the throw would run only when the configuration is wrong.
        Throw New UnintentionalCodeFirstException()
    End Sub

    ''' <summary>
    ''' When the context is constructed, DbContext assigns a set to every DbSet property that has a
    ''' public setter. If a setter is removed or made non-public, that property stays Nothing.
    ''' Overridable lets a test double replace a set without touching the database. A set declared
    ''' here for an entity type that is not in the model still compiles, but throws when it is first
    ''' queried.
    ''' </summary>
    Public Overridable Property CAEffectAssignedAssocs() As DbSet(Of CAEffectAssignedAssoc)
        Get
            ' The getter does no lazy creation and simply returns the field. A LINQ query built
            ' from the set is deferred: nothing reaches the database until the query is
            ' enumerated, for example by ToList, First or a For Each loop. Each enumeration runs
            ' the SQL again.
            Return _CAEffectAssignedAssocs
        End Get
        Set(ByVal value As DbSet(Of CAEffectAssignedAssoc))
            ' The setter is public, so any caller holding the context can replace the set while it
            ' is in use, and later reads of this property query the replacement. Assigning Nothing
            ' makes the next use fail with a NullReferenceException instead of an Entity Framework
            ' error.
            _CAEffectAssignedAssocs = value
        End Set
    End Property
    ''' <summary>
    ''' This backing field, like every one below, has no initializer. In Visual Basic, field
    ''' initializers run after the MyBase.New call. An initializer here would therefore overwrite
    ''' the set that DbContext has just assigned through the setter, and the property would keep the
    ''' initializer's value for the life of the context.
    ''' </summary>
    Private _CAEffectAssignedAssocs As DbSet(Of CAEffectAssignedAssoc)

    Public Overridable Property CAEffectives() As DbSet(Of CAEffective)
        Get
            ' Find first searches the entities this context already tracks and queries the
            ' database only when the key is not found there. Repeated Find calls for the same key
            ' on one instance therefore return the same object without another round trip.
            Return _CAEffectives
        End Get
        Set(ByVal value As DbSet(Of CAEffective))
            _CAEffectives = value
        End Set
    End Property
    Private _CAEffectives As DbSet(Of CAEffective)

    Public Overridable Property CAEffectVerByAssocs() As DbSet(Of CAEffectVerByAssoc)
        Get
            ' Entities returned by a query on this set are tracked by default, so later changes to
            ' their properties are written back by SaveChanges on this context. AsNoTracking skips
            ' tracking and the snapshot cost, but changes made to those objects are then never
            ' saved.
            Return _CAEffectVerByAssocs
        End Get
        Set(ByVal value As DbSet(Of CAEffectVerByAssoc))
            _CAEffectVerByAssocs = value
        End Set
    End Property
    Private _CAEffectVerByAssocs As DbSet(Of CAEffectVerByAssoc)

    Public Overridable Property CCChartDefs() As DbSet(Of CCChartDef)
        Get
            ' Local returns only the entities this context is tracking for this type, including
            ' added ones not yet saved. It never queries the database, so on a fresh context it
            ' stays empty until a query or Find has loaded rows.
            Return _CCChartDefs
        End Get
        Set(ByVal value As DbSet(Of CCChartDef))
            _CCChartDefs = value
        End Set
    End Property
    Private _CCChartDefs As DbSet(Of CCChartDef)

    Public Overridable Property CCDatas() As DbSet(Of CCData)
        Get
            ' Add marks a new entity as Added, but the INSERT is sent only by SaveChanges. If the
            ' model has the database generate the key, the key property keeps its default value
            ' until SaveChanges reads the generated value back. Code that needs the key must
            ' therefore read it after the save.
            Return _CCDatas
        End Get
        Set(ByVal value As DbSet(Of CCData))
            _CCDatas = value
        End Set
    End Property
    Private _CCDatas As DbSet(Of CCData)

    Public Overridable Property CCHeaders() As DbSet(Of CCHeader)
        Get
            ' Remove marks a tracked entity as Deleted. Remove throws if the entity has not been
            ' loaded into or attached to this context first. The DELETE is sent only by
            ' SaveChanges, and related rows are handled by the relationships in the model
            ' metadata, not by anything in this class.
            Return _CCHeaders
        End Get
        Set(ByVal value As DbSet(Of CCHeader))
            _CCHeaders = value
        End Set
    End Property
    Private _CCHeaders As DbSet(Of CCHeader)

    Public Overridable Property CorrActionCompByAssocs() As DbSet(Of CorrActionCompByAssoc)
        Get
            ' Each context instance keeps its own tracked copy of a row. An object loaded on one
            ' instance can be saved through another only after it is attached there. Attaching
            ' throws when the receiving instance already tracks a different object with the same
            ' key.
            Return _CorrActionCompByAssocs
        End Get
        Set(ByVal value As DbSet(Of CorrActionCompByAssoc))
            _CorrActionCompByAssocs = value
        End Set
    End Property
    Private _CorrActionCompByAssocs As DbSet(Of CorrActionCompByAssoc)

    Public Overridable Property CorrActItemsAffecteds() As DbSet(Of CorrActItemsAffected)
        Get
            ' Related entities are not part of a query on this set unless the query asks for them
            ' with Include. If the entity classes load related data lazily, that loading works
            ' only while the context has not been disposed.
            Return _CorrActItemsAffecteds
        End Get
        Set(ByVal value As DbSet(Of CorrActItemsAffected))
            _CorrActItemsAffecteds = value
        End Set
    End Property
    Private _CorrActItemsAffecteds As DbSet(Of CorrActItemsAffected)

    Public Overridable Property CorrectiveActions() As DbSet(Of CorrectiveAction)
        Get
            ' Include adds joins to the generated SQL, and each included collection multiplies the
            ' rows returned. Including several collections in one query can therefore return far
            ' more data than separate queries would.
            Return _CorrectiveActions
        End Get
        Set(ByVal value As DbSet(Of CorrectiveAction))
            _CorrectiveActions = value
        End Set
    End Property
    Private _CorrectiveActions As DbSet(Of CorrectiveAction)

    Public Overridable Property CorrectiveActionAssignedAssocs() As DbSet(Of CorrectiveActionAssignedAssoc)
        Get
            ' SaveChanges sends all pending inserts, updates and deletes for every set of this
            ' context in one transaction. Changes staged here and in other sets either all commit
            ' or, if any statement fails, none do, and the tracked entities keep their pending
            ' state after the failure.
            Return _CorrectiveActionAssignedAssocs
        End Get
        Set(ByVal value As DbSet(Of CorrectiveActionAssignedAssoc))
            _CorrectiveActionAssignedAssocs = value
        End Set
    End Property
    Private _CorrectiveActionAssignedAssocs As DbSet(Of CorrectiveActionAssignedAssoc)

    Public Overridable Property CorrectiveActionTypes() As DbSet(Of CorrectiveActionType)
        Get
            ' Entity Framework keeps no cache of query results shared between context instances.
            ' Each new instance reads rows from the database again, and tracked objects are reused
            ' only within a single instance.
            Return _CorrectiveActionTypes
        End Get
        Set(ByVal value As DbSet(Of CorrectiveActionType))
            _CorrectiveActionTypes = value
        End Set
    End Property
    Private _CorrectiveActionTypes As DbSet(Of CorrectiveActionType)

    ''' <summary>
    ''' Each of the seven levels is a separate entity type with its own set. Nothing in this context
    ''' links one level to the next, so any query spanning levels has to join or navigate across
    ''' them itself.
    ''' </summary>
    Public Overridable Property DefectLevel1() As DbSet(Of DefectLevel1)
        Get
            ' A filter on this set becomes a SQL WHERE clause only when it uses members Entity
            ' Framework can translate. Calling an ordinary Visual Basic function inside the lambda
            ' makes the query throw NotSupportedException when it is enumerated.
            Return _DefectLevel1
        End Get
        Set(ByVal value As DbSet(Of DefectLevel1))
            _DefectLevel1 = value
        End Set
    End Property
    Private _DefectLevel1 As DbSet(Of DefectLevel1)

    Public Overridable Property DefectLevel2() As DbSet(Of DefectLevel2)
        Get
            ' Count, Any and similar aggregates on this set run as one SQL statement and return a
            ' value without loading entities. Calling ToList first and then counting the list
            ' would pull every row into memory.
            Return _DefectLevel2
        End Get
        Set(ByVal value As DbSet(Of DefectLevel2))
            _DefectLevel2 = value
        End Set
    End Property
    Private _DefectLevel2 As DbSet(Of DefectLevel2)

    Public Overridable Property DefectLevel3() As DbSet(Of DefectLevel3)
        Get
            ' Queries over separate level sets can be combined with Join in one LINQ expression so
            ' that Entity Framework produces a single SQL statement. Enumerating each set into a
            ' list and joining the lists loads every table in full.
            Return _DefectLevel3
        End Get
        Set(ByVal value As DbSet(Of DefectLevel3))
            _DefectLevel3 = value
        End Set
    End Property
    Private _DefectLevel3 As DbSet(Of DefectLevel3)

    Public Overridable Property DefectLevel4() As DbSet(Of DefectLevel4)
        Get
            ' SqlQuery on this set runs raw SQL and maps each result row to this entity type. The
            ' returned column names must match the mapped properties, and the results are tracked
            ' unless AsNoTracking is called on the result.
            Return _DefectLevel4
        End Get
        Set(ByVal value As DbSet(Of DefectLevel4))
            _DefectLevel4 = value
        End Set
    End Property
    Private _DefectLevel4 As DbSet(Of DefectLevel4)

    Public Overridable Property DefectLevel5() As DbSet(Of DefectLevel5)
        Get
            ' When two contexts load the same row and both save, the later SaveChanges overwrites
            ' the values written by the earlier one. It throws DbUpdateConcurrencyException
            ' instead only if the model metadata marks a concurrency token for the entity.
            Return _DefectLevel5
        End Get
        Set(ByVal value As DbSet(Of DefectLevel5))
            _DefectLevel5 = value
        End Set
    End Property
    Private _DefectLevel5 As DbSet(Of DefectLevel5)

    Public Overridable Property DefectLevel6() As DbSet(Of DefectLevel6)
        Get
            Return _DefectLevel6
        End Get
        Set(ByVal value As DbSet(Of DefectLevel6))
            _DefectLevel6 = value
        End Set
    End Property
    Private _DefectLevel6 As DbSet(Of DefectLevel6)

    Public Overridable Property DefectLevel7() As DbSet(Of DefectLevel7)
        Get
            Return _DefectLevel7
        End Get
        Set(ByVal value As DbSet(Of DefectLevel7))
            _DefectLevel7 = value
        End Set
    End Property
    Private _DefectLevel7 As DbSet(Of DefectLevel7)

    Public Overridable Property DeviceLevel1() As DbSet(Of DeviceLevel1)
        Get
            ' Find takes key values in the order the model metadata defines them. For a composite
            ' key, values passed in another order can match the wrong row or no row, and values of
            ' the wrong count or type make Find throw.
            Return _DeviceLevel1
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel1))
            _DeviceLevel1 = value
        End Set
    End Property
    Private _DeviceLevel1 As DbSet(Of DeviceLevel1)

    Public Overridable Property DeviceLevel2() As DbSet(Of DeviceLevel2)
        Get
            Return _DeviceLevel2
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel2))
            _DeviceLevel2 = value
        End Set
    End Property
    Private _DeviceLevel2 As DbSet(Of DeviceLevel2)

    Public Overridable Property DeviceLevel3() As DbSet(Of DeviceLevel3)
        Get
            Return _DeviceLevel3
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel3))
            _DeviceLevel3 = value
        End Set
    End Property
    Private _DeviceLevel3 As DbSet(Of DeviceLevel3)

    Public Overridable Property DeviceLevel4() As DbSet(Of DeviceLevel4)
        Get
            Return _DeviceLevel4
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel4))
            _DeviceLevel4 = value
        End Set
    End Property
    Private _DeviceLevel4 As DbSet(Of DeviceLevel4)

    Public Overridable Property DeviceLevel5() As DbSet(Of DeviceLevel5)
        Get
            Return _DeviceLevel5
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel5))
            _DeviceLevel5 = value
        End Set
    End Property
    Private _DeviceLevel5 As DbSet(Of DeviceLevel5)

    Public Overridable Property DeviceLevel6() As DbSet(Of DeviceLevel6)
        Get
            Return _DeviceLevel6
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel6))
            _DeviceLevel6 = value
        End Set
    End Property
    Private _DeviceLevel6 As DbSet(Of DeviceLevel6)

    Public Overridable Property DeviceLevel7() As DbSet(Of DeviceLevel7)
        Get
            Return _DeviceLevel7
        End Get
        Set(ByVal value As DbSet(Of DeviceLevel7))
            _DeviceLevel7 = value
        End Set
    End Property
    Private _DeviceLevel7 As DbSet(Of DeviceLevel7)

    Public Overridable Property DispApproverAssocs() As DbSet(Of DispApproverAssoc)
        Get
            ' A new association row is created by adding it to this set. The context does not load
            ' or check the rows its key values refer to, so a value that matches nothing fails
            ' only at SaveChanges, and only if the database rejects it.
            Return _DispApproverAssocs
        End Get
        Set(ByVal value As DbSet(Of DispApproverAssoc))
            _DispApproverAssocs = value
        End Set
    End Property
    Private _DispApproverAssocs As DbSet(Of DispApproverAssoc)

    Public Overridable Property DispCorrAssocs() As DbSet(Of DispCorrAssoc)
        Get
            Return _DispCorrAssocs
        End Get
        Set(ByVal value As DbSet(Of DispCorrAssoc))
            _DispCorrAssocs = value
        End Set
    End Property
    Private _DispCorrAssocs As DbSet(Of DispCorrAssoc)

    Public Overridable Property Dispositions() As DbSet(Of Disposition)
        Get
            ' A row can be updated without loading it first. Attach an object with its key set,
            ' then mark it Modified through Entry. Every mapped column is then written, so
            ' properties left at their defaults overwrite the stored values.
            Return _Dispositions
        End Get
        Set(ByVal value As DbSet(Of Disposition))
            _Dispositions = value
        End Set
    End Property
    Private _Dispositions As DbSet(Of Disposition)

    Public Overridable Property DocumentControls() As DbSet(Of DocumentControl)
        Get
            ' Rows come back in no guaranteed order unless the query on this set uses OrderBy.
            ' Paging with Skip needs an OrderBy first, or Entity Framework throws when the query
            ' runs.
            Return _DocumentControls
        End Get
        Set(ByVal value As DbSet(Of DocumentControl))
            _DocumentControls = value
        End Set
    End Property
    Private _DocumentControls As DbSet(Of DocumentControl)

    Public Overridable Property EscalationLevels() As DbSet(Of EscalationLevel)
        Get
            ' When this context already tracks an entity with the same key as a returned row, a
            ' query returns the tracked object unchanged. Database changes made since it was
            ' loaded stay hidden until the entry is reloaded.
            Return _EscalationLevels
        End Get
        Set(ByVal value As DbSet(Of EscalationLevel))
            _EscalationLevels = value
        End Set
    End Property
    Private _EscalationLevels As DbSet(Of EscalationLevel)

    Public Overridable Property PartsAssigneds() As DbSet(Of PartsAssigned)
        Get
            ' AddRange and RemoveRange stage many entities with one change-detection pass. This
            ' costs less than calling Add or Remove in a loop, especially on a context that
            ' already tracks many entities.
            Return _PartsAssigneds
        End Get
        Set(ByVal value As DbSet(Of PartsAssigned))
            _PartsAssigneds = value
        End Set
    End Property
    Private _PartsAssigneds As DbSet(Of PartsAssigned)

    Public Overridable Property ProductNonConformances() As DbSet(Of ProductNonConformance)
        Get
            ' Async queries such as ToListAsync must be awaited before the next operation on the
            ' same context starts. Entity Framework throws if two asynchronous operations overlap
            ' on one instance.
            Return _ProductNonConformances
        End Get
        Set(ByVal value As DbSet(Of ProductNonConformance))
            _ProductNonConformances = value
        End Set
    End Property
    Private _ProductNonConformances As DbSet(Of ProductNonConformance)

    Public Overridable Property ProductVerifications() As DbSet(Of ProductVerification)
        Get
            ' SaveChanges validates added and modified entities before any SQL is sent. A failure
            ' throws DbEntityValidationException that lists the failing properties, and nothing is
            ' written.
            Return _ProductVerifications
        End Get
        Set(ByVal value As DbSet(Of ProductVerification))
            _ProductVerifications = value
        End Set
    End Property
    Private _ProductVerifications As DbSet(Of ProductVerification)

    Public Overridable Property QCAssocPVs() As DbSet(Of QCAssocPV)
        Get
            Return _QCAssocPVs
        End Get
        Set(ByVal value As DbSet(Of QCAssocPV))
            _QCAssocPVs = value
        End Set
    End Property
    Private _QCAssocPVs As DbSet(Of QCAssocPV)

    Public Overridable Property QCProgramLevel1() As DbSet(Of QCProgramLevel1)
        Get
            ' A list of keys passed to Contains in a query on this set becomes a SQL IN clause.
            ' Very long lists produce large statements that are slow to translate and run.
            Return _QCProgramLevel1
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel1))
            _QCProgramLevel1 = value
        End Set
    End Property
    Private _QCProgramLevel1 As DbSet(Of QCProgramLevel1)

    Public Overridable Property QCProgramLevel2() As DbSet(Of QCProgramLevel2)
        Get
            Return _QCProgramLevel2
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel2))
            _QCProgramLevel2 = value
        End Set
    End Property
    Private _QCProgramLevel2 As DbSet(Of QCProgramLevel2)

    Public Overridable Property QCProgramLevel3() As DbSet(Of QCProgramLevel3)
        Get
            Return _QCProgramLevel3
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel3))
            _QCProgramLevel3 = value
        End Set
    End Property
    Private _QCProgramLevel3 As DbSet(Of QCProgramLevel3)

    Public Overridable Property QCProgramLevel4() As DbSet(Of QCProgramLevel4)
        Get
            Return _QCProgramLevel4
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel4))
            _QCProgramLevel4 = value
        End Set
    End Property
    Private _QCProgramLevel4 As DbSet(Of QCProgramLevel4)

    Public Overridable Property QCProgramLevel5() As DbSet(Of QCProgramLevel5)
        Get
            Return _QCProgramLevel5
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel5))
            _QCProgramLevel5 = value
        End Set
    End Property
    Private _QCProgramLevel5 As DbSet(Of QCProgramLevel5)

    Public Overridable Property QCProgramLevel6() As DbSet(Of QCProgramLevel6)
        Get
            Return _QCProgramLevel6
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel6))
            _QCProgramLevel6 = value
        End Set
    End Property
    Private _QCProgramLevel6 As DbSet(Of QCProgramLevel6)

    Public Overridable Property QCProgramLevel7() As DbSet(Of QCProgramLevel7)
        Get
            Return _QCProgramLevel7
        End Get
        Set(ByVal value As DbSet(Of QCProgramLevel7))
            _QCProgramLevel7 = value
        End Set
    End Property
    Private _QCProgramLevel7 As DbSet(Of QCProgramLevel7)

    Public Overridable Property QCVerificationPoints() As DbSet(Of QCVerificationPoint)
        Get
            Return _QCVerificationPoints
        End Get
        Set(ByVal value As DbSet(Of QCVerificationPoint))
            _QCVerificationPoints = value
        End Set
    End Property
    Private _QCVerificationPoints As DbSet(Of QCVerificationPoint)

    Public Overridable Property RootCauses() As DbSet(Of RootCause)
        Get
            ' Entry(entity).Reload reads one tracked row from the database again and discards
            ' unsaved changes to that entity. It refreshes values that another context or process
            ' has changed.
            Return _RootCauses
        End Get
        Set(ByVal value As DbSet(Of RootCause))
            _RootCauses = value
        End Set
    End Property
    Private _RootCauses As DbSet(Of RootCause)

    Public Overridable Property RootCauseAssignedAssocs() As DbSet(Of RootCauseAssignedAssoc)
        Get
            Return _RootCauseAssignedAssocs
        End Get
        Set(ByVal value As DbSet(Of RootCauseAssignedAssoc))
            _RootCauseAssignedAssocs = value
        End Set
    End Property
    Private _RootCauseAssignedAssocs As DbSet(Of RootCauseAssignedAssoc)

    Public Overridable Property RootCauseCompByAssocs() As DbSet(Of RootCauseCompByAssoc)
        Get
            Return _RootCauseCompByAssocs
        End Get
        Set(ByVal value As DbSet(Of RootCauseCompByAssoc))
            _RootCauseCompByAssocs = value
        End Set
    End Property
    Private _RootCauseCompByAssocs As DbSet(Of RootCauseCompByAssoc)

    Public Overridable Property RootCauseLevel1() As DbSet(Of RootCauseLevel1)
        Get
            ' Where on a set returns a new query and leaves the set itself unfiltered. The result
            ' must be assigned and used, because this property keeps returning the whole set.
            Return _RootCauseLevel1
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel1))
            _RootCauseLevel1 = value
        End Set
    End Property
    Private _RootCauseLevel1 As DbSet(Of RootCauseLevel1)

    Public Overridable Property RootCauseLevel2() As DbSet(Of RootCauseLevel2)
        Get
            Return _RootCauseLevel2
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel2))
            _RootCauseLevel2 = value
        End Set
    End Property
    Private _RootCauseLevel2 As DbSet(Of RootCauseLevel2)

    Public Overridable Property RootCauseLevel3() As DbSet(Of RootCauseLevel3)
        Get
            Return _RootCauseLevel3
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel3))
            _RootCauseLevel3 = value
        End Set
    End Property
    Private _RootCauseLevel3 As DbSet(Of RootCauseLevel3)

    Public Overridable Property RootCauseLevel4() As DbSet(Of RootCauseLevel4)
        Get
            Return _RootCauseLevel4
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel4))
            _RootCauseLevel4 = value
        End Set
    End Property
    Private _RootCauseLevel4 As DbSet(Of RootCauseLevel4)

    Public Overridable Property RootCauseLevel5() As DbSet(Of RootCauseLevel5)
        Get
            Return _RootCauseLevel5
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel5))
            _RootCauseLevel5 = value
        End Set
    End Property
    Private _RootCauseLevel5 As DbSet(Of RootCauseLevel5)

    Public Overridable Property RootCauseLevel6() As DbSet(Of RootCauseLevel6)
        Get
            Return _RootCauseLevel6
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel6))
            _RootCauseLevel6 = value
        End Set
    End Property
    Private _RootCauseLevel6 As DbSet(Of RootCauseLevel6)

    Public Overridable Property RootCauseLevel7() As DbSet(Of RootCauseLevel7)
        Get
            Return _RootCauseLevel7
        End Get
        Set(ByVal value As DbSet(Of RootCauseLevel7))
            _RootCauseLevel7 = value
        End Set
    End Property
    Private _RootCauseLevel7 As DbSet(Of RootCauseLevel7)

    Public Overridable Property SeverityRates() As DbSet(Of SeverityRate)
        Get
            ' ChangeTracker.Entries lists the pending entries across all sets. Inspecting it
            ' before SaveChanges shows which added, modified or deleted entities, from this set or
            ' any other, the save will write.
            Return _SeverityRates
        End Get
        Set(ByVal value As DbSet(Of SeverityRate))
            _SeverityRates = value
        End Set
    End Property
    Private _SeverityRates As DbSet(Of SeverityRate)

    Public Overridable Property TaskAssociates() As DbSet(Of TaskAssociate)
        Get
            ' Select into an anonymous type or a non-entity class returns projections that load
            ' only the chosen columns. Projections are not tracked, so changes to them are never
            ' saved.
            Return _TaskAssociates
        End Get
        Set(ByVal value As DbSet(Of TaskAssociate))
            _TaskAssociates = value
        End Set
    End Property
    Private _TaskAssociates As DbSet(Of TaskAssociate)

    ''' <summary>
    ''' Privilege rows are read and written through this set like any other entity. No check here
    ''' restricts who can change them.
    ''' </summary>
    Public Overridable Property UserPrivs() As DbSet(Of UserPriv)
        Get
            ' A privilege row this instance has already loaded does not reflect changes saved
            ' through another context. A check that relies on current privileges needs a fresh
            ' context or a reloaded entity.
            Return _UserPrivs
        End Get
        Set(ByVal value As DbSet(Of UserPriv))
            _UserPrivs = value
        End Set
    End Property
    Private _UserPrivs As DbSet(Of UserPriv)

    ''' <summary>
    ''' Report log rows are added through this set. They are only written to the database when
    ''' SaveChanges is called on the same context instance that added them.
    ''' </summary>
    Public Overridable Property VMSRPTLogs() As DbSet(Of VMSRPTLog)
        Get
            ' Log rows are committed by the same SaveChanges as every other pending change on this
            ' context. A failed save therefore rolls back the log rows together with the rest.
            Return _VMSRPTLogs
        End Get
        Set(ByVal value As DbSet(Of VMSRPTLog))
            _VMSRPTLogs = value
        End Set
    End Property
    Private _VMSRPTLogs As DbSet(Of VMSRPTLog)

    ''' <summary>
    ''' The sets from here down are named for database views, and the intro describes them as views.
    ''' Reading through them works like reading any other set.
    ''' </summary>
    Public Overridable Property AssyPartAssignVws() As DbSet(Of AssyPartAssignVw)
        Get
            ' If the model's key for a view entity is not unique among the view's rows, tracked
            ' queries return rows that share a key as the same object, so one row appears
            ' repeated. Queries with AsNoTracking materialize each row separately.
            Return _AssyPartAssignVws
        End Get
        Set(ByVal value As DbSet(Of AssyPartAssignVw))
            _AssyPartAssignVws = value
        End Set
    End Property
    Private _AssyPartAssignVws As DbSet(Of AssyPartAssignVw)

    Public Overridable Property CAAssocAssignedVws() As DbSet(Of CAAssocAssignedVw)
        Get
            ' A LINQ expression that joins a view set with a table set runs as a single SQL
            ' statement, so no intermediate list of view rows is loaded into memory.
            Return _CAAssocAssignedVws
        End Get
        Set(ByVal value As DbSet(Of CAAssocAssignedVw))
            _CAAssocAssignedVws = value
        End Set
    End Property
    Private _CAAssocAssignedVws As DbSet(Of CAAssocAssignedVw)

    Public Overridable Property CACompByAssocVws() As DbSet(Of CACompByAssocVw)
        Get
            Return _CACompByAssocVws
        End Get
        Set(ByVal value As DbSet(Of CACompByAssocVw))
            _CACompByAssocVws = value
        End Set
    End Property
    Private _CACompByAssocVws As DbSet(Of CACompByAssocVw)

    Public Overridable Property CAEffAssocAssignedVws() As DbSet(Of CAEffAssocAssignedVw)
        Get
            Return _CAEffAssocAssignedVws
        End Get
        Set(ByVal value As DbSet(Of CAEffAssocAssignedVw))
            _CAEffAssocAssignedVws = value
        End Set
    End Property
    Private _CAEffAssocAssignedVws As DbSet(Of CAEffAssocAssignedVw)

    Public Overridable Property CAEffVerByAssocVws() As DbSet(Of CAEffVerByAssocVw)
        Get
            Return _CAEffVerByAssocVws
        End Get
        Set(ByVal value As DbSet(Of CAEffVerByAssocVw))
            _CAEffVerByAssocVws = value
        End Set
    End Property
    Private _CAEffVerByAssocVws As DbSet(Of CAEffVerByAssocVw)

    Public Overridable Property ControlChartDefVws() As DbSet(Of ControlChartDefVw)
        Get
            Return _ControlChartDefVws
        End Get
        Set(ByVal value As DbSet(Of ControlChartDefVw))
            _ControlChartDefVws = value
        End Set
    End Property
    Private _ControlChartDefVws As DbSet(Of ControlChartDefVw)

    Public Overridable Property ControlChartsVws() As DbSet(Of ControlChartsVw)
        Get
            Return _ControlChartsVws
        End Get
        Set(ByVal value As DbSet(Of ControlChartsVw))
            _ControlChartsVws = value
        End Set
    End Property
    Private _ControlChartsVws As DbSet(Of ControlChartsVw)

    Public Overridable Property DefectLvlVws() As DbSet(Of DefectLvlVw)
        Get
            Return _DefectLvlVws
        End Get
        Set(ByVal value As DbSet(Of DefectLvlVw))
            _DefectLvlVws = value
        End Set
    End Property
    Private _DefectLvlVws As DbSet(Of DefectLvlVw)

    Public Overridable Property DeviceLvlVws() As DbSet(Of DeviceLvlVw)
        Get
            ' First throws InvalidOperationException when a query on this set returns no rows,
            ' while FirstOrDefault returns Nothing. Single also throws when more than one row
            ' matches.
            Return _DeviceLvlVws
        End Get
        Set(ByVal value As DbSet(Of DeviceLvlVw))
            _DeviceLvlVws = value
        End Set
    End Property
    Private _DeviceLvlVws As DbSet(Of DeviceLvlVw)

    Public Overridable Property DispApprAssocVws() As DbSet(Of DispApprAssocVw)
        Get
            Return _DispApprAssocVws
        End Get
        Set(ByVal value As DbSet(Of DispApprAssocVw))
            _DispApprAssocVws = value
        End Set
    End Property
    Private _DispApprAssocVws As DbSet(Of DispApprAssocVw)

    Public Overridable Property DispCorrByAssocVws() As DbSet(Of DispCorrByAssocVw)
        Get
            Return _DispCorrByAssocVws
        End Get
        Set(ByVal value As DbSet(Of DispCorrByAssocVw))
            _DispCorrByAssocVws = value
        End Set
    End Property
    Private _DispCorrByAssocVws As DbSet(Of DispCorrByAssocVw)

    Public Overridable Property MESImportViews() As DbSet(Of MESImportView)
        Get
            ' Results stream from an open reader while a query is enumerated. Running a second
            ' query on the same context inside that For Each needs a provider and connection
            ' string that allow several open readers, or Entity Framework throws.
            Return _MESImportViews
        End Get
        Set(ByVal value As DbSet(Of MESImportView))
            _MESImportViews = value
        End Set
    End Property
    Private _MESImportViews As DbSet(Of MESImportView)

    Public Overridable Property PVAllVws() As DbSet(Of PVAllVw)
        Get
            Return _PVAllVws
        End Get
        Set(ByVal value As DbSet(Of PVAllVw))
            _PVAllVws = value
        End Set
    End Property
    Private _PVAllVws As DbSet(Of PVAllVw)

    Public Overridable Property PVConfVws() As DbSet(Of PVConfVw)
        Get
            Return _PVConfVws
        End Get
        Set(ByVal value As DbSet(Of PVConfVw))
            _PVConfVws = value
        End Set
    End Property
    Private _PVConfVws As DbSet(Of PVConfVw)

    Public Overridable Property PVNonConfVws() As DbSet(Of PVNonConfVw)
        Get
            Return _PVNonConfVws
        End Get
        Set(ByVal value As DbSet(Of PVNonConfVw))
            _PVNonConfVws = value
        End Set
    End Property
    Private _PVNonConfVws As DbSet(Of PVNonConfVw)

    Public Overridable Property PVNonRtVws() As DbSet(Of PVNonRtVw)
        Get
            Return _PVNonRtVws
        End Get
        Set(ByVal value As DbSet(Of PVNonRtVw))
            _PVNonRtVws = value
        End Set
    End Property
    Private _PVNonRtVws As DbSet(Of PVNonRtVw)

    Public Overridable Property PVUserPrivVws() As DbSet(Of PVUserPrivVw)
        Get
            ' Saving changes to UserPrivs does not update view objects this context already holds.
            ' A tracked re-query returns those same objects unchanged, so read the view with
            ' AsNoTracking or a new context after a save.
            Return _PVUserPrivVws
        End Get
        Set(ByVal value As DbSet(Of PVUserPrivVw))
            _PVUserPrivVws = value
        End Set
    End Property
    Private _PVUserPrivVws As DbSet(Of PVUserPrivVw)

    Public Overridable Property QCAssocPVAssignedVws() As DbSet(Of QCAssocPVAssignedVw)
        Get
            Return _QCAssocPVAssignedVws
        End Get
        Set(ByVal value As DbSet(Of QCAssocPVAssignedVw))
            _QCAssocPVAssignedVws = value
        End Set
    End Property
    Private _QCAssocPVAssignedVws As DbSet(Of QCAssocPVAssignedVw)

    Public Overridable Property RCAssocAssignVws() As DbSet(Of RCAssocAssignVw)
        Get
            Return _RCAssocAssignVws
        End Get
        Set(ByVal value As DbSet(Of RCAssocAssignVw))
            _RCAssocAssignVws = value
        End Set
    End Property
    Private _RCAssocAssignVws As DbSet(Of RCAssocAssignVw)

    Public Overridable Property RCCompByAssocVws() As DbSet(Of RCCompByAssocVw)
        Get
            Return _RCCompByAssocVws
        End Get
        Set(ByVal value As DbSet(Of RCCompByAssocVw))
            _RCCompByAssocVws = value
        End Set
    End Property
    Private _RCCompByAssocVws As DbSet(Of RCCompByAssocVw)

    Public Overridable Property RCCompleteVws() As DbSet(Of RCCompleteVw)
        Get
            Return _RCCompleteVws
        End Get
        Set(ByVal value As DbSet(Of RCCompleteVw))
            _RCCompleteVws = value
        End Set
    End Property
    Private _RCCompleteVws As DbSet(Of RCCompleteVw)

    ''' <summary>
    ''' Union or Concat cannot combine queries over two view sets directly because each set has its
    ''' own element type. Both must first be projected to a common shape with Select.
    ''' </summary>
    Public Overridable Property RCOpenVws() As DbSet(Of RCOpenVw)
        Get
            Return _RCOpenVws
        End Get
        Set(ByVal value As DbSet(Of RCOpenVw))
            _RCOpenVws = value
        End Set
    End Property
    Private _RCOpenVws As DbSet(Of RCOpenVw)

    Public Overridable Property TaskAssocAssignedVws() As DbSet(Of TaskAssocAssignedVw)
        Get
            ' Disposing the context releases its connection. Entities already loaded from this or
            ' any other set stay usable as plain objects, but they must be attached to a new
            ' context before their changes can be saved.
            Return _TaskAssocAssignedVws
        End Get
        Set(ByVal value As DbSet(Of TaskAssocAssignedVw))
            _TaskAssocAssignedVws = value
        End Set
    End Property
    Private _TaskAssocAssignedVws As DbSet(Of TaskAssocAssignedVw)

End Class
