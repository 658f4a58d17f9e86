' Stands in for the LightSwitch runtime: the details framework. Generated code declares one shared entry per property,
' method or command; the runtime keeps what it builds for one details object in that object's own Data field, which the
' entry's stub hands over by reference.
Imports System.Collections.ObjectModel
Imports System.Runtime.CompilerServices
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.Details.Framework.Base
    Public Delegate Sub DetailsCallback(Of TDetails, TData)(d As TDetails, ByRef data As TData, sf As Object)
    Public Delegate Sub DetailsStub(Of TDetails, TData)(c As DetailsCallback(Of TDetails, TData), d As TDetails, sf As Object)

    ''' <summary>What the runtime builds for one entry on one details object: a property, a method or a command.</summary>
    Public MustInherit Class DetailsItem
        Public Structure Data
            Friend Item As DetailsItem
        End Structure
    End Class

    Public MustInherit Class DetailsEntry
        Protected Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Friend MustOverride Function GetItem(details As Object) As DetailsItem
    End Class

    Public MustInherit Class DetailsEntry(Of TDetails)
        Inherits DetailsEntry

        Private ReadOnly _stub As DetailsStub(Of TDetails, DetailsItem.Data)

        Protected Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data))
            MyBase.New(name)
            _stub = stub
        End Sub

        Friend Overrides Function GetItem(details As Object) As DetailsItem
            Dim box As New StrongBox(Of DetailsItem)
            _stub(AddressOf Fetch, DirectCast(details, TDetails), box)
            Return box.Value
        End Function

        Private Sub Fetch(d As TDetails, ByRef data As DetailsItem.Data, sf As Object)
            If data.Item Is Nothing Then data.Item = CreateItem(d)
            DirectCast(sf, StrongBox(Of DetailsItem)).Value = data.Item
        End Sub

        Friend MustOverride Function CreateItem(d As TDetails) As DetailsItem
    End Class

    ''' <summary>A set of properties, commands or methods of one details object.</summary>
    Public MustInherit Class DetailsSet
        Friend Details As Object

        Protected Function GetItem(entry As DetailsEntry) As DetailsItem
            Return entry.GetItem(Details)
        End Function

        ''' <summary>The set kept in the field, created for the details object on first use.</summary>
        Friend Shared Function [Of](Of TSet)(ByRef field As TSet, details As Object) As TSet
            If field Is Nothing Then
                field = DirectCast(Activator.CreateInstance(GetType(TSet)), TSet)
                DirectCast(CObj(field), DetailsSet).Details = details
            End If
            Return field
        End Function
    End Class

    Public MustInherit Class BusinessDetails(Of TObject, TDetails)
        Public Shared Function TruncateDate(value As Date) As Date
            Return value.Date
        End Function

        Public Shared Function TruncateDate(value As Date?) As Date?
            If value.HasValue Then Return value.Value.Date
            Return Nothing
        End Function
    End Class

    Friend Interface IEntityDetails
        ReadOnly Property Entity As Object
        ReadOnly Property EntitySet As IEntitySet
        ReadOnly Property Implementation As IEntityImplementation
        Property State As EntityState
        Sub Validate(results As EntityValidationResultsBuilder)
        Sub Delete()
    End Interface

    ''' <summary>The shared entry of an entity type: how the runtime creates an entity of it for an entity set.</summary>
    Public MustInherit Class EntityTypeEntry
        Private Shared ReadOnly s_entries As New Dictionary(Of Type, EntityTypeEntry)
        <ThreadStatic> Private Shared t_pendingImplementation As IEntityImplementation

        Protected Sub New(entityType As Type)
            SyncLock s_entries
                s_entries(entityType) = Me
            End SyncLock
        End Sub

        Friend MustOverride Function CreateNew(entitySet As Object) As Object

        ''' <summary>Creates the entity of the given type that stands for an implementation entity that the tier returned.</summary>
        Friend Shared Function Materialize(entityType As Type, entitySet As Object, implementation As IEntityImplementation) As Object
            t_pendingImplementation = implementation
            Try
                Return [For](entityType).CreateNew(entitySet)
            Finally
                t_pendingImplementation = Nothing
            End Try
        End Function

        Friend Shared Function [For](entityType As Type) As EntityTypeEntry
            Dim entry As EntityTypeEntry = Nothing
            SyncLock s_entries
                If s_entries.TryGetValue(entityType, entry) Then Return entry
            End SyncLock
            RuntimeHelpers.RunClassConstructor(entityType.BaseType.GetGenericArguments()(1).TypeHandle)
            SyncLock s_entries
                Return s_entries(entityType)
            End SyncLock
        End Function

        Friend Shared Function TakePendingImplementation() As IEntityImplementation
            Dim result = t_pendingImplementation
            t_pendingImplementation = Nothing
            Return result
        End Function
    End Class

    Public MustInherit Class EntityPropertyEntry(Of TEntity, TDetails)
        Inherits DetailsEntry(Of TDetails)

        Private ReadOnly _validate As Action(Of TEntity, EntityValidationResultsBuilder)

        Protected Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), validate As Action(Of TEntity, EntityValidationResultsBuilder))
            MyBase.New(name, stub)
            _validate = validate
            EntityDetails(Of TEntity, TDetails).PropertyEntries.Add(Me)
        End Sub

        Friend Sub Validate(entity As TEntity, results As EntityValidationResultsBuilder)
            If _validate IsNot Nothing Then _validate(entity, results)
        End Sub
    End Class

    Public MustInherit Class EntityDetails(Of TEntity, TDetails)
        Inherits BusinessDetails(Of TEntity, TDetails)
        Implements IEntityImplementationHost, IEntityDetails

        Friend Shared TypeEntry As Entry
        Friend Shared ReadOnly PropertyEntries As New List(Of EntityPropertyEntry(Of TEntity, TDetails))

        Private _entity As TEntity
        Private _entitySet As EntitySet(Of TEntity)
        Private _implementation As IEntityImplementation
        Private _state As EntityState

        Public Class Entry
            Inherits EntityTypeEntry

            Private ReadOnly _createNew As Func(Of EntitySet(Of TEntity), TEntity)
            Private ReadOnly _created As Action(Of TEntity)

            ''' <summary>
            ''' The allowSaveWithErrors argument is ignored in this stub, so no entity here can be
            ''' let through a save while it has validation errors; the LightSwitch runtime calls
            ''' that function to decide whether an entity with errors may still be saved.
            ''' </summary>
            Public Sub New(createNew As Func(Of EntitySet(Of TEntity), TEntity), created As Action(Of TEntity), allowSaveWithErrors As Func(Of TEntity, Boolean))
                MyBase.New(GetType(TEntity))
                _createNew = createNew
                _created = created
                TypeEntry = Me
            End Sub

            Friend Overrides Function CreateNew(entitySet As Object) As Object
                Return _createNew(DirectCast(entitySet, EntitySet(Of TEntity)))
            End Function

            Friend Sub Created(entity As TEntity)
                _created(entity)
            End Sub
        End Class

        ''' <summary>
        ''' Gives a new entity its details. An entity the runtime creates for a row of its tier takes that row's
        ''' implementation; any other is added to its entity set with a new implementation from the data service's tier.
        ''' </summary>
        Public Shared Sub Initialize(entity As TEntity)
            Dim details = DirectCast(Activator.CreateInstance(GetType(TDetails)), EntityDetails(Of TEntity, TDetails))
            Dim owner = DirectCast(CObj(entity), EntityObject(Of TEntity, TDetails))
            owner.SetDetails(DirectCast(CObj(details), TDetails))
            details._entity = entity
            details._entitySet = owner.PendingEntitySet
            Dim implementation = EntityTypeEntry.TakePendingImplementation()
            If implementation Is Nothing Then
                details._state = EntityState.Added
                Dim dataService = details._entitySet.DataService
                implementation = dataService.Implementation.CreateEntity(dataService.Application.TypeMapping.GetImplementationType(GetType(TEntity)))
            End If
            details._implementation = implementation
            implementation.Initialize(details)
            details._entitySet.Track(entity)
            If details._state = EntityState.Added Then TypeEntry.Created(entity)
        End Sub

        Private Shared Function DetailsOf(entity As TEntity) As EntityDetails(Of TEntity, TDetails)
            Return DirectCast(CObj(DirectCast(CObj(entity), EntityObject(Of TEntity, TDetails)).Details), EntityDetails(Of TEntity, TDetails))
        End Function

        Private Shared Function DetailsOf(entity As TEntity, ByRef details As TDetails) As EntityDetails(Of TEntity, TDetails)
            details = DirectCast(CObj(entity), EntityObject(Of TEntity, TDetails)).Details
            Return DirectCast(CObj(details), EntityDetails(Of TEntity, TDetails))
        End Function

        Public Shared Function GetValue(Of TValue)(entity As TEntity, entry As EntityStorageProperty(Of TEntity, TDetails, TValue).Entry) As TValue
            Dim d As TDetails = Nothing
            DetailsOf(entity, d)
            Return entry.GetImplementationValue(d)
        End Function

        Public Shared Sub SetValue(Of TValue)(entity As TEntity, entry As EntityStorageProperty(Of TEntity, TDetails, TValue).Entry, value As TValue)
            Dim d As TDetails = Nothing
            Dim details = DetailsOf(entity, d)
            If Object.Equals(entry.GetImplementationValue(d), value) Then Return
            entry.SetImplementationValue(d, value)
            details.Changed(entry.Name)
            entry.OnValueChanged(entity)
        End Sub

        Public Shared Function GetValue(Of TRelated)(entity As TEntity, entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry) As TRelated
            Dim d As TDetails = Nothing
            DetailsOf(entity, d)
            Return entry.GetImplementationValue(d)
        End Function

        Public Shared Sub SetValue(Of TRelated)(entity As TEntity, entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, value As TRelated)
            Dim d As TDetails = Nothing
            Dim details = DetailsOf(entity, d)
            If Object.Equals(entry.GetImplementationValue(d), value) Then Return
            entry.SetImplementationValue(d, value)
            details.Changed(entry.Name)
            entry.OnValueChanged(entity)
        End Sub

        Public Shared Function GetValue(Of TRelated)(entity As TEntity, entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry) As EntityCollection(Of TRelated)
            Return DirectCast(entry.GetItem(DetailsOf(entity)), EntityCollectionProperty(Of TEntity, TDetails, TRelated)).Collection
        End Function

        Public Shared Function GetQuery(Of TRelated)(entity As TEntity, entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry) As IDataServiceQueryable(Of TRelated)
            Dim collection = GetValue(entity, entry)
            Return New DataServiceQueryable(Of TRelated)(Function() collection)
        End Function

        Public Shared Function GetValue(Of TValue)(entity As TEntity, entry As EntityComputedProperty(Of TEntity, TDetails, TValue).Entry) As TValue
            Return entry.ComputeValue(entity)
        End Function

        Public ReadOnly Property EntitySet As EntitySet(Of TEntity)
            Get
                Return _entitySet
            End Get
        End Property

        Public Function GetReferencedEntities(Of TRelated, TRelatedDetails)(entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry, ByRef data As DetailsItem.Data) As IEnumerable(Of TRelated)
            Dim relatedSet = _entitySet.DataService.GetEntitySet(GetType(TRelated))
            relatedSet.EnsureLoaded()
            Dim implementations = entry.GetEntityCollection(DirectCast(CObj(Me), TDetails))
            Return implementations.Cast(Of IEntityImplementation)().Select(Function(i) DirectCast(relatedSet.Materialize(i), TRelated)).ToList()
        End Function

        Public Function GetImplementationValue(Of TRelated, TRelatedDetails)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, ByRef data As DetailsItem.Data) As TRelated
            Dim implementation = entry.GetCoreImplementationValue(DirectCast(CObj(Me), TDetails))
            If implementation Is Nothing Then Return Nothing
            Return DirectCast(_entitySet.DataService.GetEntitySet(GetType(TRelated)).Materialize(implementation), TRelated)
        End Function

        Public Sub RefreshNavigationProperty(Of TRelated)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, ByRef data As DetailsItem.Data)
            DirectCast(CObj(_entity), IEntityObject).RaisePropertyChanged(entry.Name)
        End Sub

        Friend Sub Changed(propertyName As String)
            If _state = EntityState.Unchanged Then _state = EntityState.Modified
            DirectCast(CObj(_entity), IEntityObject).RaisePropertyChanged(propertyName)
        End Sub

        Private Sub RaisePropertyChanged(propertyName As String) Implements IEntityImplementationHost.RaisePropertyChanged
            For Each entry In PropertyEntries
                If entry.Name = propertyName AndAlso TypeOf entry Is IReferenceEntry Then
                    DirectCast(entry, IReferenceEntry).Refresh(Me)
                    Return
                End If
            Next
            DirectCast(CObj(_entity), IEntityObject).RaisePropertyChanged(propertyName)
        End Sub

        Friend ReadOnly Property Implementation As IEntityImplementation Implements IEntityDetails.Implementation
            Get
                Return _implementation
            End Get
        End Property

        Private ReadOnly Property IEntityDetails_Entity As Object Implements IEntityDetails.Entity
            Get
                Return _entity
            End Get
        End Property

        Private ReadOnly Property IEntityDetails_EntitySet As IEntitySet Implements IEntityDetails.EntitySet
            Get
                Return _entitySet
            End Get
        End Property

        Private Property IEntityDetails_State As EntityState Implements IEntityDetails.State
            Get
                Return _state
            End Get
            Set(value As EntityState)
                _state = value
            End Set
        End Property

        Private Sub Validate(results As EntityValidationResultsBuilder) Implements IEntityDetails.Validate
            For Each entry In PropertyEntries
                entry.Validate(_entity, results)
            Next
        End Sub

        Private Sub Delete() Implements IEntityDetails.Delete
            If _state = EntityState.Added Then
                _entitySet.Untrack(_entity)
            Else
                _state = EntityState.Deleted
            End If
        End Sub
    End Class

    Public MustInherit Class EntityDetails(Of TEntity, TDetails, TImplementation, TPropertySet, TCommandSet, TMethodSet)
        Inherits EntityDetails(Of TEntity, TDetails)

        Private _properties As TPropertySet
        Private _commands As TCommandSet
        Private _methods As TMethodSet

        Protected Sub New()
        End Sub

        Public ReadOnly Property ImplementationEntity As TImplementation
            Get
                Return DirectCast(Implementation, TImplementation)
            End Get
        End Property

        Public ReadOnly Property Properties As TPropertySet
            Get
                Return DetailsSet.Of(_properties, Me)
            End Get
        End Property

        Public ReadOnly Property Commands As TCommandSet
            Get
                Return DetailsSet.Of(_commands, Me)
            End Get
        End Property

        Public ReadOnly Property Methods As TMethodSet
            Get
                Return DetailsSet.Of(_methods, Me)
            End Get
        End Property

        Public Sub SetImplementationValue(Of TRelated, TRelatedDetails)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, ByRef data As DetailsItem.Data, setter As Action(Of TImplementation, IEntityImplementation), value As TRelated)
            Dim related As IEntityImplementation = Nothing
            If value IsNot Nothing Then related = DirectCast(CObj(value), IEntityObject).EntityDetails.Implementation
            setter(ImplementationEntity, related)
        End Sub
    End Class

    Public MustInherit Class EntityPropertySet(Of TEntity, TDetails)
        Inherits DetailsSet

        Protected Sub New()
        End Sub
    End Class

    ''' <summary>The details every data service shares: its workspace and its entity set entries.</summary>
    Public MustInherit Class DataServiceDetails(Of TDataService, TDetails)
        Implements IDataServiceDetails

        Friend Shared ReadOnly EntitySetEntries As New List(Of IEntitySetEntry)
        Friend DataService As IDataServiceInternal
        Private _dataWorkspace As DataWorkspaceBase

        Public Shared Function GetValue(Of TEntity)(dataService As TDataService, entry As DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity).Entry) As EntitySet(Of TEntity)
            Dim details = DirectCast(CObj(dataService), IDataService).Details
            Return DirectCast(entry.GetItem(details), DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)).EntitySet
        End Function

        Public ReadOnly Property DataWorkspace As DataWorkspaceBase Implements IDataServiceDetails.DataWorkspace
            Get
                Return _dataWorkspace
            End Get
        End Property

        Friend Sub AttachWorkspace(workspace As DataWorkspaceBase)
            _dataWorkspace = workspace
        End Sub
    End Class

    Public MustInherit Class DataServiceDetails(Of TDataService, TDetails, TPropertySet, TMethodSet)
        Inherits DataServiceDetails(Of TDataService, TDetails)

        Private _properties As TPropertySet
        Private _methods As TMethodSet

        Protected Sub New()
        End Sub

        Public ReadOnly Property Properties As TPropertySet
            Get
                Return DetailsSet.Of(_properties, Me)
            End Get
        End Property

        Public ReadOnly Property Methods As TMethodSet
            Get
                Return DetailsSet.Of(_methods, Me)
            End Get
        End Property
    End Class

    Public MustInherit Class DataServicePropertySet(Of TDataService, TDetails)
        Inherits DetailsSet

        Protected Sub New()
        End Sub
    End Class

    Public MustInherit Class DataServiceMethodSet(Of TDataService, TDetails)
        Inherits DetailsSet

        Protected Sub New()
        End Sub
    End Class

    Public Class MethodInvocation(Of TDataService, TDetails, TResult)
        Private ReadOnly _execute As Func(Of TResult)

        Friend Sub New(execute As Func(Of TResult))
            _execute = execute
        End Sub

        Public Function Execute() As TResult
            Return _execute()
        End Function
    End Class

    Friend Interface IApplicationDetails
        Property Application As ApplicationObject
    End Interface

    Public MustInherit Class ApplicationDetails(Of TApplication, TDetails)
        Implements IApplicationDetails

        Private Shared s_entry As Entry
        Private _application As ApplicationObject

        Public Class Entry
            Private ReadOnly _initialized As Action(Of TApplication)
            Private ReadOnly _loggedIn As Action(Of TApplication)

            Public Sub New(initialized As Action(Of TApplication))
                Me.New(initialized, Nothing)
            End Sub

            Public Sub New(initialized As Action(Of TApplication), loggedIn As Action(Of TApplication))
                _initialized = initialized
                _loggedIn = loggedIn
                s_entry = Me
            End Sub

            Friend Sub Run(application As TApplication)
                _initialized(application)
                If _loggedIn IsNot Nothing Then _loggedIn(application)
            End Sub
        End Class

        Public Shared Sub Initialize(application As TApplication)
            Dim details = Activator.CreateInstance(GetType(TDetails))
            Dim owner = DirectCast(CObj(application), ApplicationObject)
            owner.DetailsObject = details
            DirectCast(details, IApplicationDetails).Application = owner
            s_entry.Run(application)
        End Sub

        Friend Property Application As ApplicationObject Implements IApplicationDetails.Application
            Get
                Return _application
            End Get
            Set(value As ApplicationObject)
                _application = value
            End Set
        End Property
    End Class

    ''' <summary>The details of an application with its property, command and method sets.</summary>
    Public MustInherit Class ApplicationDetails(Of TApplication, TDetails, TPropertySet, TCommandSet, TMethodSet)
        Inherits ApplicationDetails(Of TApplication, TDetails)

        Private _properties As TPropertySet
        Private _commands As TCommandSet
        Private _methods As TMethodSet

        Public ReadOnly Property Properties As TPropertySet
            Get
                Return DetailsSet.Of(_properties, Me)
            End Get
        End Property

        Public ReadOnly Property Commands As TCommandSet
            Get
                Return DetailsSet.Of(_commands, Me)
            End Get
        End Property

        Public ReadOnly Property Methods As TMethodSet
            Get
                Return DetailsSet.Of(_methods, Me)
            End Get
        End Property
    End Class

    Public Class ApplicationCommand(Of TApplication, TDetails)
        Inherits DetailsItem

        Public Class Entry
            Inherits DetailsEntry(Of TDetails)

            ''' <summary>
            ''' The createExecutableObject argument is ignored in this stub, so the command item
            ''' that CreateItem returns holds nothing it could run; the LightSwitch runtime uses
            ''' that function to build the command's executable object.
            ''' </summary>
            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), createExecutableObject As Func(Of TDetails, IExecutable))
                MyBase.New(name, stub)
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New ApplicationCommand(Of TApplication, TDetails)
            End Function
        End Class
    End Class

    ''' <summary>Runs an action when executed.</summary>
    Friend Class Invocation
        Implements IExecutable

        Private ReadOnly _action As Action

        Friend Sub New(action As Action)
            _action = action
        End Sub

        Public Sub Execute() Implements IExecutable.Execute
            _action()
        End Sub
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework
    Friend Interface IReferenceEntry
        Sub Refresh(details As Object)
    End Interface

    Public Class EntityStorageProperty(Of TEntity, TDetails, TValue)
        Inherits DetailsItem

        Public Class Entry
            Inherits EntityPropertyEntry(Of TEntity, TDetails)

            Private ReadOnly _getImplementationValue As Func(Of TDetails, TValue)
            Private ReadOnly _setImplementationValue As Action(Of TDetails, TValue)
            Private ReadOnly _onValueChanged As Action(Of TEntity)

            ''' <summary>
            ''' The computeIsReadOnly argument is ignored in this stub, so a storage property never
            ''' reports itself as read-only; the LightSwitch runtime calls that function to work out
            ''' the property's read-only state for the entity.
            ''' </summary>
            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), computeIsReadOnly As Func(Of TEntity, Boolean), validate As Action(Of TEntity, EntityValidationResultsBuilder), getImplementationValue As Func(Of TDetails, TValue), setImplementationValue As Action(Of TDetails, TValue), onValueChanged As Action(Of TEntity))
                MyBase.New(name, stub, validate)
                _getImplementationValue = getImplementationValue
                _setImplementationValue = setImplementationValue
                _onValueChanged = onValueChanged
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New EntityStorageProperty(Of TEntity, TDetails, TValue)
            End Function

            Friend Function GetImplementationValue(d As TDetails) As TValue
                Return _getImplementationValue(d)
            End Function

            Friend Sub SetImplementationValue(d As TDetails, value As TValue)
                _setImplementationValue(d, value)
            End Sub

            Friend Sub OnValueChanged(entity As TEntity)
                _onValueChanged(entity)
            End Sub
        End Class
    End Class

    Public Class EntityComputedProperty(Of TEntity, TDetails, TValue)
        Inherits DetailsItem

        Public Class Entry
            Inherits EntityPropertyEntry(Of TEntity, TDetails)

            Private ReadOnly _computeValue As Func(Of TEntity, TValue)

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), validate As Action(Of TEntity, EntityValidationResultsBuilder), computeValue As Func(Of TEntity, TValue))
                MyBase.New(name, stub, validate)
                _computeValue = computeValue
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New EntityComputedProperty(Of TEntity, TDetails, TValue)
            End Function

            Friend Function ComputeValue(entity As TEntity) As TValue
                Return _computeValue(entity)
            End Function
        End Class
    End Class

    Public Class EntityReferenceProperty(Of TEntity, TDetails, TValue)
        Inherits DetailsItem

        Public Class Entry
            Inherits EntityPropertyEntry(Of TEntity, TDetails)
            Implements IReferenceEntry

            Private ReadOnly _getCoreImplementationValue As Func(Of TDetails, IEntityImplementation)
            Private ReadOnly _getImplementationValue As Func(Of TDetails, TValue)
            Private ReadOnly _setImplementationValue As Action(Of TDetails, TValue)
            Private ReadOnly _refresh As Action(Of TDetails)
            Private ReadOnly _onValueChanged As Action(Of TEntity)

            ''' <summary>
            ''' As with storage properties, computeIsReadOnly is ignored in this stub, so a
            ''' reference property is never read-only here; the LightSwitch runtime uses it for the
            ''' property's read-only state.
            ''' </summary>
            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), computeIsReadOnly As Func(Of TEntity, Boolean), validate As Action(Of TEntity, EntityValidationResultsBuilder), getCoreImplementationValue As Func(Of TDetails, IEntityImplementation), getImplementationValue As Func(Of TDetails, TValue), setImplementationValue As Action(Of TDetails, TValue), refresh As Action(Of TDetails), onValueChanged As Action(Of TEntity))
                MyBase.New(name, stub, validate)
                _getCoreImplementationValue = getCoreImplementationValue
                _getImplementationValue = getImplementationValue
                _setImplementationValue = setImplementationValue
                _refresh = refresh
                _onValueChanged = onValueChanged
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New EntityReferenceProperty(Of TEntity, TDetails, TValue)
            End Function

            Friend Function GetCoreImplementationValue(d As TDetails) As IEntityImplementation
                Return _getCoreImplementationValue(d)
            End Function

            Friend Function GetImplementationValue(d As TDetails) As TValue
                Return _getImplementationValue(d)
            End Function

            Friend Sub SetImplementationValue(d As TDetails, value As TValue)
                _setImplementationValue(d, value)
            End Sub

            Friend Sub OnValueChanged(entity As TEntity)
                _onValueChanged(entity)
            End Sub

            Private Sub Refresh(details As Object) Implements IReferenceEntry.Refresh
                _refresh(DirectCast(details, TDetails))
            End Sub
        End Class
    End Class

    Public Class EntityCollectionProperty(Of TEntity, TDetails, TValue)
        Inherits DetailsItem

        Friend ReadOnly Collection As EntityCollection(Of TValue)

        Private Sub New(collection As EntityCollection(Of TValue))
            Me.Collection = collection
        End Sub

        Public Class Entry
            Inherits EntityPropertyEntry(Of TEntity, TDetails)

            Private ReadOnly _getReferencedEntities As Func(Of TDetails, IEnumerable(Of TValue))
            Private ReadOnly _getEntityCollection As Func(Of TDetails, IEnumerable)

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), getReferencedEntities As Func(Of TDetails, IEnumerable(Of TValue)), getEntityCollection As Func(Of TDetails, IEnumerable))
                MyBase.New(name, stub, Nothing)
                _getReferencedEntities = getReferencedEntities
                _getEntityCollection = getEntityCollection
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New EntityCollectionProperty(Of TEntity, TDetails, TValue)(New EntityCollection(Of TValue)(Function() _getReferencedEntities(d)))
            End Function

            Friend Function GetEntityCollection(d As TDetails) As IEnumerable
                Return _getEntityCollection(d)
            End Function
        End Class
    End Class

    Public Class EntityCommandSet(Of TEntity, TDetails)
        Inherits DetailsSet
    End Class

    Public Class EntityMethodSet(Of TEntity, TDetails)
        Inherits DetailsSet
    End Class

    Public Class EntitySetDetails(Of TEntity)
        Friend Sub New(dataService As IDataService)
            Me.DataService = dataService
        End Sub

        Public ReadOnly Property DataService As IDataService
    End Class

    Friend Interface IEntitySetEntry
        ReadOnly Property Name As String
        ReadOnly Property EntityType As Type
        Function GetEntitySet(details As Object) As IEntitySet
    End Interface

    Public Class DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)
        Inherits DetailsItem

        Friend ReadOnly EntitySet As EntitySet(Of TEntity)

        Private Sub New(entitySet As EntitySet(Of TEntity))
            Me.EntitySet = entitySet
        End Sub

        Public Class Entry
            Inherits DetailsEntry(Of TDetails)
            Implements IEntitySetEntry

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data))
                MyBase.New(name, stub)
                DataServiceDetails(Of TDataService, TDetails).EntitySetEntries.Add(Me)
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)(New EntitySet(Of TEntity)(DirectCast(CObj(d), DataServiceDetails(Of TDataService, TDetails)).DataService, Name))
            End Function

            Private ReadOnly Property IEntitySetEntry_Name As String Implements IEntitySetEntry.Name
                Get
                    Return Name
                End Get
            End Property

            Private ReadOnly Property EntityType As Type Implements IEntitySetEntry.EntityType
                Get
                    Return GetType(TEntity)
                End Get
            End Property

            Private Function GetEntitySet(details As Object) As IEntitySet Implements IEntitySetEntry.GetEntitySet
                Return DirectCast(GetItem(details), DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)).EntitySet
            End Function
        End Class
    End Class

    ''' <summary>A query method of one data service, which runs the query of its name on the data service's tier.</summary>
    Public MustInherit Class DataServiceQueryMethod(Of TDataService, TDetails)
        Inherits DetailsItem

        Friend ReadOnly QueryName As String
        Friend ReadOnly DataService As IDataServiceInternal

        Friend Sub New(queryName As String, details As TDetails)
            Me.QueryName = queryName
            DataService = DirectCast(CObj(details), DataServiceDetails(Of TDataService, TDetails)).DataService
        End Sub
    End Class

    Public Class CreateQueryMethod(Of TDataService, TDetails, TEntity)
        Inherits DataServiceQueryMethod(Of TDataService, TDetails)

        Private Sub New(name As String, details As TDetails)
            MyBase.New(name, details)
        End Sub

        Public Class Entry
            Inherits DetailsEntry(Of TDetails)

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data))
                MyBase.New(name, stub)
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New CreateQueryMethod(Of TDataService, TDetails, TEntity)(Name, d)
            End Function
        End Class

        Public Function CreateInvocation(ParamArray args As Object()) As MethodInvocation(Of TDataService, TDetails, IDataServiceQueryable(Of TEntity))
            Return New MethodInvocation(Of TDataService, TDetails, IDataServiceQueryable(Of TEntity))(
                Function() New DataServiceQueryable(Of TEntity)(Function() DataService.RunQuery(Of TEntity)(QueryName, args)))
        End Function
    End Class

    Public Class CreateScalarQueryMethod(Of TDataService, TDetails, TEntity)
        Inherits DataServiceQueryMethod(Of TDataService, TDetails)

        Private Sub New(name As String, details As TDetails)
            MyBase.New(name, details)
        End Sub

        Public Class Entry
            Inherits DetailsEntry(Of TDetails)

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data))
                MyBase.New(name, stub)
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New CreateScalarQueryMethod(Of TDataService, TDetails, TEntity)(Name, d)
            End Function
        End Class

        ''' <summary>XSet_Single fails when no entity has the Id; XSet_SingleOrDefault then gives Nothing.</summary>
        Public Function CreateInvocation(ParamArray args As Object()) As MethodInvocation(Of TDataService, TDetails, TEntity)
            Return New MethodInvocation(Of TDataService, TDetails, TEntity)(
                Function()
                    Dim rows = DataService.RunQuery(Of TEntity)(QueryName, args)
                    If QueryName.EndsWith("_Single", StringComparison.Ordinal) Then Return rows.Single()
                    Return rows.SingleOrDefault()
                End Function)
        End Function
    End Class

    Friend Interface IApplicationMethod
        Sub Invoke(args As Object())
    End Interface

    Public Class ApplicationMethod(Of TApplication, TDetails)
        Inherits DetailsItem
        Implements IApplicationMethod

        Private ReadOnly _entry As Entry
        Private ReadOnly _details As TDetails

        Private Sub New(entry As Entry, details As TDetails)
            _entry = entry
            _details = details
        End Sub

        Public Class Entry
            Inherits DetailsEntry(Of TDetails)

            Private ReadOnly _canInvoke As Func(Of TDetails, ReadOnlyCollection(Of Object), Exception, Exception)
            Private ReadOnly _invokeMethod As Action(Of TDetails, ReadOnlyCollection(Of Object))

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, DetailsItem.Data), canInvoke As Func(Of TDetails, ReadOnlyCollection(Of Object), Exception, Exception), invokeMethod As Action(Of TDetails, ReadOnlyCollection(Of Object)))
                MyBase.New(name, stub)
                _canInvoke = canInvoke
                _invokeMethod = invokeMethod
            End Sub

            Friend Overrides Function CreateItem(d As TDetails) As DetailsItem
                Return New ApplicationMethod(Of TApplication, TDetails)(Me, d)
            End Function

            Friend Sub Invoke(d As TDetails, args As Object())
                Dim arguments As New ReadOnlyCollection(Of Object)(If(args, New Object() {}))
                Dim failure = _canInvoke(d, arguments, Nothing)
                If failure IsNot Nothing Then Throw failure
                _invokeMethod(d, arguments)
            End Sub
        End Class

        Public Function CreateInvocation(ParamArray args As Object()) As IExecutable
            Return New Invocation(Sub() _entry.Invoke(_details, args))
        End Function

        Private Sub Invoke(args As Object()) Implements IApplicationMethod.Invoke
            _entry.Invoke(_details, args)
        End Sub
    End Class
End Namespace
