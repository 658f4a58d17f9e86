' Stands in for the LightSwitch runtime: entities, entity sets, data services and workspaces. An entity keeps no values
' itself; it reads and writes the implementation entity of its tier, which its data service's implementation creates.
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.Framework
    ''' <summary>The entities of one collection property, read anew from the implementation each time.</summary>
    Public Class EntityCollection(Of T)
        Implements IEnumerable(Of T)

        Private ReadOnly _items As Func(Of IEnumerable(Of T))

        Friend Sub New(items As Func(Of IEnumerable(Of T)))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _items().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Friend Interface IEntitySet
        ReadOnly Property Name As String
        ReadOnly Property DataService As Base.IDataServiceInternal
        ''' <summary>The entity of this set that stands for the implementation entity, created if it has none yet.</summary>
        Function Materialize(implementation As IEntityImplementation) As Object
        ''' <summary>Makes every stored row of the set an entity of this workspace, once.</summary>
        Sub EnsureLoaded()
        ''' <summary>Adds a new entity to the set and gives its implementation.</summary>
        Function CreateNew() As IEntityImplementation
        ReadOnly Property Changes As IEnumerable(Of IEntityDetails)
        Sub AcceptChanges()
    End Interface

    Public Class EntitySet(Of T)
        Inherits Base.ObjectWithDetails(Of EntitySet(Of T), EntitySetDetails(Of T))
        Implements IEnumerable(Of T), IEntitySet

        Private ReadOnly _name As String
        Private ReadOnly _dataService As Base.IDataServiceInternal
        Private ReadOnly _entities As New List(Of T)
        Private _loaded As Boolean

        Friend Sub New(dataService As Base.IDataServiceInternal, name As String)
            _name = name
            _dataService = dataService
            SetDetails(New EntitySetDetails(Of T)(DirectCast(dataService, IDataService)))
        End Sub

        Friend Sub Track(entity As T)
            _entities.Add(entity)
        End Sub

        Friend Sub Untrack(entity As T)
            _entities.Remove(entity)
        End Sub

        Private Shared Function DetailsOf(entity As T) As IEntityDetails
            Return DirectCast(CObj(entity), Base.IEntityObject).EntityDetails
        End Function

        ''' <summary>Every entity of the set: the stored rows, read anew, and the ones added here; not the deleted ones.</summary>
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Load()
            Return _entities.Where(Function(e) DetailsOf(e).State <> EntityState.Deleted).ToList().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Private ReadOnly Property Name As String Implements IEntitySet.Name
            Get
                Return _name
            End Get
        End Property

        Friend ReadOnly Property DataService As Base.IDataServiceInternal Implements IEntitySet.DataService
            Get
                Return _dataService
            End Get
        End Property

        Friend Function Materialize(implementation As IEntityImplementation) As Object Implements IEntitySet.Materialize
            Dim host = TryCast(implementation.Host, IEntityDetails)
            If host IsNot Nothing Then Return host.Entity
            Return EntityTypeEntry.Materialize(GetType(T), Me, implementation)
        End Function

        Private Sub EnsureLoaded() Implements IEntitySet.EnsureLoaded
            If _loaded Then Return
            _loaded = True
            Load()
        End Sub

        Private Sub Load()
            For Each implementation In DataService.Implementation.ExecuteQuery(_name, New Object() {})
                Materialize(implementation)
            Next
        End Sub

        Private Function CreateNew() As IEntityImplementation Implements IEntitySet.CreateNew
            Return DetailsOf(CType(EntityTypeEntry.For(GetType(T)).CreateNew(Me), T)).Implementation
        End Function

        Private ReadOnly Property Changes As IEnumerable(Of IEntityDetails) Implements IEntitySet.Changes
            Get
                Return _entities.Select(AddressOf DetailsOf).Where(Function(d) d.State <> EntityState.Unchanged).ToList()
            End Get
        End Property

        Private Sub AcceptChanges() Implements IEntitySet.AcceptChanges
            For Each entity In _entities.ToList()
                Dim details = DetailsOf(entity)
                If details.State = EntityState.Deleted Then _entities.Remove(entity)
                details.State = EntityState.Unchanged
            Next
        End Sub
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Base
    Public MustInherit Class ObjectWithDetails(Of TObject, TDetails)
        Private _details As TDetails

        Public ReadOnly Property Details As TDetails
            Get
                Return _details
            End Get
        End Property

        Friend Sub SetDetails(details As TDetails)
            _details = details
        End Sub
    End Class

    Friend Interface IEntityObject
        ReadOnly Property EntityDetails As IEntityDetails
        Sub RaisePropertyChanged(propertyName As String)
    End Interface

    Public MustInherit Class EntityObject(Of TEntity, TDetails)
        Inherits ObjectWithDetails(Of TEntity, TDetails)
        Implements IEntityObject, ComponentModel.INotifyPropertyChanged

        Friend ReadOnly PendingEntitySet As EntitySet(Of TEntity)

        Protected Sub New(entitySet As EntitySet(Of TEntity))
            PendingEntitySet = entitySet
        End Sub

        Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>Marks the entity deleted; its data service removes it on the next save. A new entity simply leaves its set.</summary>
        Public Sub Delete()
            DirectCast(Me, IEntityObject).EntityDetails.Delete()
        End Sub

        Private ReadOnly Property IEntityObject_EntityDetails As IEntityDetails Implements IEntityObject.EntityDetails
            Get
                Return DirectCast(CObj(Details), IEntityDetails)
            End Get
        End Property

        Private Sub RaisePropertyChanged(propertyName As String) Implements IEntityObject.RaisePropertyChanged
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    Friend Interface IDataServiceInternal
        ReadOnly Property Application As ApplicationObject
        ReadOnly Property Implementation As IDataServiceImplementation
        Function GetEntitySet(entityType As Type) As IEntitySet
        Function GetEntitySet(name As String) As IEntitySet
        Function RunQuery(Of TEntity)(queryName As String, arguments As Object()) As IEnumerable(Of TEntity)
        Sub AttachWorkspace(workspace As DataWorkspaceBase)
        Sub SaveChanges()
    End Interface

    Public MustInherit Class DataService(Of TDataService As IDataService, TDetails)
        Implements IDataService, IDataServiceInternal

        Private ReadOnly _application As ApplicationObject
        Private ReadOnly _details As TDetails
        Private _implementation As IDataServiceImplementation

        Protected Sub New()
            _application = ApplicationObject.Current
            _details = DirectCast(Activator.CreateInstance(GetType(TDetails)), TDetails)
            DetailsBase.DataService = Me
        End Sub

        Public ReadOnly Property Details As TDetails
            Get
                Return _details
            End Get
        End Property

        Private ReadOnly Property DetailsBase As DataServiceDetails(Of TDataService, TDetails)
            Get
                Return DirectCast(CObj(_details), DataServiceDetails(Of TDataService, TDetails))
            End Get
        End Property

        ''' <summary>
        ''' The save pipeline: validates the changed entities, runs the Inserting handlers of the added ones, then has the
        ''' tier store the changes.
        ''' </summary>
        Public Sub SaveChanges() Implements IDataServiceInternal.SaveChanges
            For Each changed In Changes().Where(Function(d) d.State <> EntityState.Deleted)
                changed.Validate(New EntityValidationResultsBuilder())
            Next
            ' Only the Inserting step is called here, for added entities. The LightSwitch save
            ' pipeline also runs Updating and Deleting handlers for changed and removed entities,
            ' and the Inserted, Updated and Deleted handlers after the save; this stub calls none
            ' of these.
            For Each added In Changes().Where(Function(d) d.State = EntityState.Added).ToList()
                OnInserting(added.EntitySet.Name, added.Entity)
            Next
            Implementation.SaveChanges(Changes().Select(Function(d) New EntityChange(d.EntitySet.Name, d.State, d.Implementation)).ToList())
            For Each entitySet In EntitySets()
                entitySet.AcceptChanges()
            Next
        End Sub

        ''' <summary>Runs before an added entity is stored; a data service of the server hands it to its Inserting handler.</summary>
        Protected Overridable Sub OnInserting(entitySetName As String, entity As Object)
        End Sub

        Private Function EntitySets() As IEnumerable(Of IEntitySet)
            Return DataServiceDetails(Of TDataService, TDetails).EntitySetEntries.Select(Function(e) e.GetEntitySet(_details))
        End Function

        Private Function Changes() As IEnumerable(Of IEntityDetails)
            Return EntitySets().SelectMany(Function(s) s.Changes).ToList()
        End Function

        Private ReadOnly Property IDataService_Details As IDataServiceDetails Implements IDataService.Details
            Get
                Return DetailsBase
            End Get
        End Property

        Private ReadOnly Property Application As ApplicationObject Implements IDataServiceInternal.Application
            Get
                Return _application
            End Get
        End Property

        Private ReadOnly Property Implementation As IDataServiceImplementation Implements IDataServiceInternal.Implementation
            Get
                If _implementation Is Nothing Then
                    _implementation = _application.DataServiceFactory.CreateDataServiceImplementation(Of TDataService)(DirectCast(CObj(Me), TDataService))
                    Dim context = TryCast(_implementation, ClientGenerated.Implementation.DataServiceContext)
                    If context IsNot Nothing Then context.Attach(Me)
                End If
                Return _implementation
            End Get
        End Property

        Private Function GetEntitySet(entityType As Type) As IEntitySet Implements IDataServiceInternal.GetEntitySet
            Return DataServiceDetails(Of TDataService, TDetails).EntitySetEntries.Single(Function(e) e.EntityType Is entityType).GetEntitySet(_details)
        End Function

        Private Function GetEntitySet(name As String) As IEntitySet Implements IDataServiceInternal.GetEntitySet
            Return DataServiceDetails(Of TDataService, TDetails).EntitySetEntries.Single(Function(e) e.Name = name).GetEntitySet(_details)
        End Function

        Private Function RunQuery(Of TEntity)(queryName As String, arguments As Object()) As IEnumerable(Of TEntity) Implements IDataServiceInternal.RunQuery
            Dim entitySet = GetEntitySet(GetType(TEntity))
            Return Implementation.ExecuteQuery(queryName, arguments).Select(Function(i) DirectCast(entitySet.Materialize(i), TEntity)).ToList()
        End Function

        Private Sub AttachWorkspace(workspace As DataWorkspaceBase) Implements IDataServiceInternal.AttachWorkspace
            DetailsBase.AttachWorkspace(workspace)
        End Sub
    End Class

    ''' <summary>A workspace: one data service of each kind, created through the application's data service factory.</summary>
    Public MustInherit Class DataWorkspaceBase
        Private ReadOnly _application As ApplicationObject = ApplicationObject.Current
        Private ReadOnly _dataServices As New Dictionary(Of Type, IDataService)

        Protected Function GetDataService(Of T As IDataService)() As T
            Dim dataService As IDataService = Nothing
            If Not _dataServices.TryGetValue(GetType(T), dataService) Then
                dataService = _application.DataServiceFactory.CreateDataService(GetType(T))
                DirectCast(dataService, IDataServiceInternal).AttachWorkspace(Me)
                _dataServices(GetType(T)) = dataService
            End If
            Return DirectCast(dataService, T)
        End Function
    End Class

    ''' <summary>The results of a query, run each time they are enumerated.</summary>
    Friend Class DataServiceQueryable(Of T)
        Implements IDataServiceQueryable(Of T)

        Private ReadOnly _run As Func(Of IEnumerable(Of T))

        Friend Sub New(run As Func(Of IEnumerable(Of T)))
            _run = run
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _run().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public MustInherit Class ModuleFactory
        Implements IModuleFactory

        Public MustOverride Function GetModule(moduleDefinition As Model.IModuleDefinition) As IModule Implements IModuleFactory.GetModule
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class ModuleFactoryAttribute
        Inherits Attribute

        Public Sub New(moduleName As String)
            Me.ModuleName = moduleName
        End Sub

        Public ReadOnly Property ModuleName As String
    End Class

    ''' <summary>
    ''' The runtime's side of an application, server or client: its model and MEF parts, and which application runs on
    ''' the current thread. An application runs on the thread that creates it; the server's calls enter the server's.
    ''' </summary>
    Public MustInherit Class ApplicationObject
        <ThreadStatic> Private Shared t_current As ApplicationObject

        Friend DetailsObject As Object
        Friend Definition As Model.ModuleDefinition
        Friend DataServiceFactory As IDataServiceFactory
        Friend TypeMapping As ITypeMappingProvider
        Private _database As ServerGenerated.Implementation.InMemoryDatabase

        Protected Sub New(definition As Model.IModuleDefinition)
            Me.Definition = TryCast(definition, Model.ModuleDefinition)
            t_current = Me
        End Sub

        Public Shared ReadOnly Property Current As ApplicationObject
            Get
                Return t_current
            End Get
        End Property

        ''' <summary>The in-memory tables of a server application, which stand in for its database.</summary>
        Friend ReadOnly Property Database As ServerGenerated.Implementation.InMemoryDatabase
            Get
                If _database Is Nothing Then _database = New ServerGenerated.Implementation.InMemoryDatabase()
                Return _database
            End Get
        End Property

        Friend Sub Attach(dataServiceFactory As IDataServiceFactory, typeMapping As ITypeMappingProvider)
            Me.DataServiceFactory = dataServiceFactory
            Me.TypeMapping = typeMapping
        End Sub

        ''' <summary>Runs a call with this application current on the thread.</summary>
        Friend Function Run(Of T)(work As Func(Of T)) As T
            Dim previous = t_current
            t_current = Me
            Try
                Return work()
            Finally
                t_current = previous
            End Try
        End Function
    End Class
End Namespace
