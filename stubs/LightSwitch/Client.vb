' Stands in for the LightSwitch client runtime. A client data service context reaches the server's data service
' endpoint by its address in the same process: queries run on the server, and their rows come back as the client's
' implementation entities, with values copied through the entity's IImplementation members.
Imports System.ComponentModel
Imports System.Data.Services.Client
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.ClientGenerated.Implementation
    Public MustInherit Class DataServiceFactory
        Inherits DataServiceFactoryBase
    End Class

    Public Class DataServiceContext
        Implements IDataServiceImplementation

        Private Shared ReadOnly s_endpoints As New Dictionary(Of String, IDataServiceEndpoint)
        Private ReadOnly _endpoint As IDataServiceEndpoint
        Private _dataService As IDataServiceInternal
        Private ReadOnly _entities As New Dictionary(Of Tuple(Of Type, Object), IEntityImplementation)

        Protected Sub New(serviceRoot As Uri)
            SyncLock s_endpoints
                _endpoint = s_endpoints(serviceRoot.OriginalString)
            End SyncLock
        End Sub

        ''' <summary>Makes a server data service endpoint reachable at an address; the host registers each one.</summary>
        Public Shared Sub RegisterEndpoint(address As String, endpoint As IDataServiceEndpoint)
            SyncLock s_endpoints
                s_endpoints(address) = endpoint
            End SyncLock
        End Sub

        Public Shared Function CreateServiceUri(address As String) As Uri
            Return New Uri(address, UriKind.Relative)
        End Function

        Friend Sub Attach(dataService As IDataServiceInternal)
            _dataService = dataService
        End Sub

        ''' <summary>The context of the data service that an implementation entity's common entity belongs to.</summary>
        Friend Shared Function [Of](entity As EntityBase) As DataServiceContext
            Dim host = TryCast(DirectCast(entity, IEntityImplementation).Host, IEntityDetails)
            If host Is Nothing Then Return Nothing
            Return TryCast(host.EntitySet.DataService.Implementation, DataServiceContext)
        End Function

        Private Function CreateEntity(implementationType As Type) As IEntityImplementation Implements IDataServiceImplementation.CreateEntity
            Return DirectCast(Activator.CreateInstance(implementationType), IEntityImplementation)
        End Function

        Private Function ExecuteQuery(queryName As String, arguments As Object()) As IEnumerable(Of IEntityImplementation) Implements IDataServiceImplementation.ExecuteQuery
            Dim refreshed As New HashSet(Of IEntityImplementation)
            Return _endpoint.ExecuteQuery(queryName, arguments).Select(Function(row) FromServer(row, refreshed)).ToList()
        End Function

        ''' <summary>Sends the changes to the server and takes back what the server set, such as Ids and numbers.</summary>
        Private Sub SaveChanges(changes As IList(Of EntityChange)) Implements IDataServiceImplementation.SaveChanges
            Dim serverImplementations = _endpoint.SaveChanges(changes)
            Dim refreshed As New HashSet(Of IEntityImplementation)
            For i = 0 To changes.Count - 1
                Dim implementation = changes(i).Implementation
                If changes(i).State = EntityState.Deleted Then
                    _entities.Remove(KeyOf(implementation))
                Else
                    refreshed.Add(implementation)
                    EntityValues.Copy(serverImplementations(i), implementation, Function(related) FromServer(related, refreshed))
                    _entities(KeyOf(implementation)) = implementation
                End If
            Next
        End Sub

        Private Shared Function KeyOf(implementation As IEntityImplementation) As Tuple(Of Type, Object)
            Return Tuple.Create(EntityValues.DefinitionType(implementation.GetType()), EntityValues.GetId(implementation))
        End Function

        ''' <summary>
        ''' The client's implementation entity for a server row: one per entity type and Id in this context. Its values are
        ''' taken from the row unless it has changes of its own.
        ''' </summary>
        Private Function FromServer(row As IEntityImplementation, refreshed As HashSet(Of IEntityImplementation)) As IEntityImplementation
            Dim key = KeyOf(row)
            Dim implementation As IEntityImplementation = Nothing
            If Not _entities.TryGetValue(key, implementation) Then
                implementation = CreateEntity(_dataService.Application.TypeMapping.GetImplementationType(key.Item1))
                _entities(key) = implementation
                _dataService.GetEntitySet(key.Item1).Materialize(implementation)
            ElseIf refreshed.Contains(implementation) OrElse DirectCast(implementation.Host, IEntityDetails).State <> EntityState.Unchanged Then
                Return implementation
            End If
            refreshed.Add(implementation)
            EntityValues.Copy(row, implementation, Function(related) FromServer(related, refreshed))
            Return implementation
        End Function

        ''' <summary>Every stored row of the entity set of an implementation type, as this context's entities.</summary>
        Friend Function LoadAll(Of T)() As IEnumerable(Of T)
            Dim entitySet = _dataService.GetEntitySet(EntityValues.DefinitionType(GetType(T)))
            Return ExecuteQuery(entitySet.Name, New Object() {}).OfType(Of T)()
        End Function

        Friend Function Find(Of T)(isMatch As Func(Of T, Boolean)) As T
            Dim known = _entities.Values.OfType(Of T)().FirstOrDefault(isMatch)
            If known IsNot Nothing Then Return known
            Return LoadAll(Of T)().FirstOrDefault(isMatch)
        End Function
    End Class

    Public MustInherit Class EntityBase
        Implements IEntityImplementation, INotifyPropertyChanged

        Private _host As IEntityImplementationHost

        Protected Sub New()
        End Sub

        Protected ReadOnly Property ___Host As IEntityImplementationHost
            Get
                Return _host
            End Get
        End Property

        Private Event ___PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub ___OnPropertyChanged(propertyName As String)
            RaiseEvent ___PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            If _host IsNot Nothing Then _host.RaisePropertyChanged(propertyName)
        End Sub

        Private ReadOnly Property Host As IEntityImplementationHost Implements IEntityImplementation.Host
            Get
                Return _host
            End Get
        End Property

        Private Sub Initialize(host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
            _host = host
        End Sub
    End Class

    ''' <summary>A reference of a client entity, loaded from its context on first read when its key is set.</summary>
    Public Class EntityRef(Of T As EntityBase)
        Private ReadOnly _entity As EntityBase
        Private ReadOnly _keyPropertyNames As String()
        Private ReadOnly _isMatch As Func(Of T, Boolean)
        Private ReadOnly _getValue As Func(Of T)
        Private ReadOnly _setValue As Action(Of T)

        Public Sub New(entity As EntityBase, propertyName As String, keyPropertyNames As String(), isMatch As Func(Of T, Boolean), getValue As Func(Of T), setValue As Action(Of T))
            _entity = entity
            _keyPropertyNames = keyPropertyNames
            _isMatch = isMatch
            _getValue = getValue
            _setValue = setValue
        End Sub

        Public Sub EnsureValueInitialized()
            If _getValue() IsNot Nothing Then Return
            For Each name In _keyPropertyNames
                Dim key = CallByName(_entity, name, CallType.Get)
                If key Is Nothing OrElse key.Equals(0) Then Return
            Next
            Dim context = DataServiceContext.Of(_entity)
            If context Is Nothing Then Return
            Dim match = context.Find(_isMatch)
            If match IsNot Nothing Then _setValue(match)
        End Sub

        ''' <summary>The entity set the reference itself; there is nothing left to load.</summary>
        Public Sub OnValueSet()
        End Sub
    End Class

    ''' <summary>A collection of a client entity, filled from its context with the owned entities on first read.</summary>
    Public Class EntityRefCollection(Of T As EntityBase)
        Private ReadOnly _entity As EntityBase
        Private ReadOnly _getCollection As Func(Of DataServiceCollection(Of T))
        Private ReadOnly _isOwned As Func(Of T, Boolean)
        Private _loaded As Boolean

        Public Sub New(entity As EntityBase, propertyName As String, getCollection As Func(Of DataServiceCollection(Of T)), isOwned As Func(Of T, Boolean))
            _entity = entity
            _getCollection = getCollection
            _isOwned = isOwned
        End Sub

        Public Sub EnsureValueInitialized()
            If _loaded Then Return
            Dim context = DataServiceContext.Of(_entity)
            If context Is Nothing Then Return
            _loaded = True
            For Each item In context.LoadAll(Of T)().Where(_isOwned).ToList()
                Add(item)
            Next
        End Sub

        Public Sub Add(item As T)
            Dim collection = _getCollection()
            If Not collection.Contains(item) Then collection.Add(item)
        End Sub
    End Class
End Namespace
