' Stands in for the LightSwitch server runtime. SQL Server is not to be had and Entity Framework 4 has no provider here for
' a database on this machine, so each server application keeps in-memory tables of Entity Framework entities, one per
' entity set. A data service implementation works on its own copies of the rows, related through Entity Framework's
' RelationshipManager, and stores them back on save.
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Data.Objects.DataClasses
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.ServerGenerated.Implementation
    Public MustInherit Class DataServiceFactory
        Inherits DataServiceFactoryBase
    End Class

    ''' <summary>The rows of one entity set, stored as Entity Framework entities, with the next identity Id.</summary>
    Friend Class InMemoryTable
        Friend ReadOnly Rows As New List(Of EntityObject)
        Private _lastId As Integer

        Friend Function NextId() As Integer
            _lastId += 1
            Return _lastId
        End Function
    End Class

    Friend Class InMemoryDatabase
        Private ReadOnly _tables As New Dictionary(Of String, InMemoryTable)

        Friend Function Table(entitySetName As String) As InMemoryTable
            SyncLock _tables
                Dim result As InMemoryTable = Nothing
                If Not _tables.TryGetValue(entitySetName, result) Then
                    result = New InMemoryTable()
                    _tables(entitySetName) = result
                End If
                Return result
            End SyncLock
        End Function
    End Class

    Public MustInherit Class DataServiceImplementation(Of TObjectContext)
        Implements IDataServiceImplementation

        Private ReadOnly _database As InMemoryDatabase
        Private ReadOnly _copies As New Dictionary(Of EntityObject, EntityObject)
        Private ReadOnly _rows As New Dictionary(Of EntityObject, EntityObject)

        Protected Sub New(dataService As IDataService)
            _database = DirectCast(dataService, IDataServiceInternal).Application.Database
        End Sub

        Protected MustOverride Function CreateObjectContext() As TObjectContext

        Protected MustOverride Function CreateEntityImplementation(Of T)() As IEntityImplementation

        Protected Overridable Function CreateObject(type As Type) As Object
            Return Activator.CreateInstance(type)
        End Function

        Protected Function GetEntityConnectionString(connectionStringName As String, metadata As String, providerName As String) As String
            Return "metadata=" & metadata & ";provider=" & providerName & ";provider connection string=""name=" & connectionStringName & """"
        End Function

        ''' <summary>The rows of an entity set as this workspace's entities. A filter that reaches a missing value does not match.</summary>
        Protected Function GetQuery(Of T)(entitySetName As String) As IQueryable(Of T)
            ' The rows are read and copied when GetQuery is called, not when the query is
            ' enumerated as with an Entity Framework ObjectQuery. A save that runs after the query
            ' is built but before it is enumerated does not show up in its results.
            Dim rows = _database.Table(entitySetName).Rows.ToList().Select(Function(r) DirectCast(CObj(CopyOf(r)), T)).ToList()
            Return New NullSafeQuery(Of T)(rows.AsQueryable())
        End Function

        Private Function CopyOf(row As EntityObject) As EntityObject
            Dim copy As EntityObject = Nothing
            If _copies.TryGetValue(row, copy) Then Return copy
            copy = DirectCast(CreateObject(row.GetType()), EntityObject)
            _copies(row) = copy
            _rows(copy) = row
            For Each p In ScalarProperties(row.GetType())
                p.SetValue(copy, p.GetValue(row))
            Next
            For Each p In ReferenceProperties(row.GetType())
                Dim related = DirectCast(p.GetValue(row), EntityObject)
                If related IsNot Nothing Then p.SetValue(copy, CopyOf(related))
            Next
            Return copy
        End Function

        Private Shared Function ScalarProperties(type As Type) As IEnumerable(Of PropertyInfo)
            Return type.GetProperties().Where(Function(p) p.IsDefined(GetType(EdmScalarPropertyAttribute), False))
        End Function

        Private Shared Function ReferenceProperties(type As Type) As IEnumerable(Of PropertyInfo)
            Return type.GetProperties().Where(Function(p) p.IsDefined(GetType(EdmRelationshipNavigationPropertyAttribute), False) AndAlso GetType(EntityObject).IsAssignableFrom(p.PropertyType))
        End Function

        Private Shared Function CollectionProperties(type As Type) As IEnumerable(Of PropertyInfo)
            Return type.GetProperties().Where(Function(p) p.IsDefined(GetType(EdmRelationshipNavigationPropertyAttribute), False) AndAlso Not GetType(EntityObject).IsAssignableFrom(p.PropertyType))
        End Function

        Private Function CreateEntity(implementationType As Type) As IEntityImplementation Implements IDataServiceImplementation.CreateEntity
            Return DirectCast(CreateObject(implementationType), IEntityImplementation)
        End Function

        Private Function ExecuteQuery(queryName As String, arguments As Object()) As IEnumerable(Of IEntityImplementation) Implements IDataServiceImplementation.ExecuteQuery
            Dim method = Me.GetType().GetMethod(queryName, BindingFlags.Public Or BindingFlags.Instance)
            If method IsNot Nothing Then
                Return DirectCast(method.Invoke(Me, arguments), IEnumerable).Cast(Of IEntityImplementation)().ToList()
            End If
            For Each suffix In {"_SingleOrDefault", "_Single"}
                If queryName.EndsWith(suffix, StringComparison.Ordinal) Then
                    Dim entitySetName = queryName.Substring(0, queryName.Length - suffix.Length)
                    Return GetQuery(Of IEntityImplementation)(entitySetName).ToList().Where(Function(e) Object.Equals(EntityValues.GetId(e), arguments(0))).ToList()
                End If
            Next
            Return GetQuery(Of IEntityImplementation)(queryName).ToList()
        End Function

        ''' <summary>Stores the changes: new rows get the next identity Id, changed rows take the copies' values, deleted rows go.</summary>
        Private Sub SaveChanges(changes As IList(Of EntityChange)) Implements IDataServiceImplementation.SaveChanges
            ' No transaction surrounds the three passes. If a change throws, the changes already
            ' applied stay in the tables, unlike Entity Framework's SaveChanges, which runs the
            ' batch in a transaction and rolls it back.
            For Each change In changes.Where(Function(c) c.State = EntityState.Added)
                Dim copy = DirectCast(change.Implementation, EntityObject)
                Dim table = _database.Table(change.EntitySetName)
                Dim row = DirectCast(CreateObject(copy.GetType()), EntityObject)
                _copies(row) = copy
                _rows(copy) = row
                table.Rows.Add(row)
                copy.GetType().GetProperty("Id").SetValue(copy, table.NextId())
            Next
            For Each change In changes.Where(Function(c) c.State <> EntityState.Deleted)
                Dim copy = DirectCast(change.Implementation, EntityObject)
                Dim row = _rows(copy)
                ' Every scalar value, including concurrency-checked ones, is written over the
                ' stored row without comparing original values. An OptimisticConcurrencyException,
                ' as Entity Framework can raise, never arises here.
                For Each p In ScalarProperties(copy.GetType())
                    p.SetValue(row, p.GetValue(copy))
                Next
                For Each p In ReferenceProperties(copy.GetType())
                    Dim related = DirectCast(p.GetValue(copy), EntityObject)
                    Dim relatedRow As EntityObject = Nothing
                    If related IsNot Nothing Then _rows.TryGetValue(related, relatedRow)
                    p.SetValue(row, relatedRow)
                Next
            Next
            ' A deleted row is removed even while other rows still reference it, and its
            ' references and collections are then cleared. A database with a non-cascading foreign
            ' key would refuse such a delete.
            For Each change In changes.Where(Function(c) c.State = EntityState.Deleted)
                Dim row = _rows(DirectCast(change.Implementation, EntityObject))
                _database.Table(change.EntitySetName).Rows.Remove(row)
                For Each p In ReferenceProperties(row.GetType())
                    p.SetValue(row, Nothing)
                Next
                For Each p In CollectionProperties(row.GetType())
                    p.GetValue(row).Clear()
                Next
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A server data service endpoint, which a client data service context reaches by its address. Each call runs on the
    ''' server application that created the endpoint, in a new workspace.
    ''' </summary>
    Public MustInherit Class DataService(Of TObjectContext)
        Implements IDataServiceEndpoint

        Private ReadOnly _application As ApplicationObject = ApplicationObject.Current

        Protected MustOverride Function CreateDataService() As IDataService

        Private Function ExecuteQuery(queryName As String, arguments As Object()) As IList(Of IEntityImplementation) Implements IDataServiceEndpoint.ExecuteQuery
            Return _application.Run(Function() DirectCast(CreateDataService(), IDataServiceInternal).Implementation.ExecuteQuery(queryName, arguments).ToList())
        End Function

        Private Function SaveChanges(changes As IList(Of EntityChange)) As IList(Of IEntityImplementation) Implements IDataServiceEndpoint.SaveChanges
            Return _application.Run(Function() Save(changes))
        End Function

        Private Function Save(changes As IList(Of EntityChange)) As IList(Of IEntityImplementation)
            Dim internal = DirectCast(CreateDataService(), IDataServiceInternal)
            Dim serverImplementations As New Dictionary(Of IEntityImplementation, IEntityImplementation)
            For Each change In changes
                Dim entitySet = internal.GetEntitySet(change.EntitySetName)
                If change.State = EntityState.Added Then
                    serverImplementations(change.Implementation) = entitySet.CreateNew()
                Else
                    serverImplementations(change.Implementation) = Find(internal, change.Implementation)
                End If
            Next
            Dim mapReference = Function(related As IEntityImplementation) As IEntityImplementation
                                   Dim result As IEntityImplementation = Nothing
                                   If serverImplementations.TryGetValue(related, result) Then Return result
                                   Return Find(internal, related)
                               End Function
            For Each change In changes
                Dim serverImplementation = serverImplementations(change.Implementation)
                Dim details = DirectCast(serverImplementation.Host, Details.Framework.Base.IEntityDetails)
                Select Case change.State
                    Case EntityState.Deleted
                        DirectCast(details.Entity, IEntityObject).EntityDetails.Delete()
                    Case EntityState.Modified
                        EntityValues.Copy(change.Implementation, serverImplementation, mapReference)
                        details.State = EntityState.Modified
                    Case Else
                        EntityValues.Copy(change.Implementation, serverImplementation, mapReference)
                End Select
            Next
            internal.SaveChanges()
            Return changes.Select(Function(c) serverImplementations(c.Implementation)).ToList()
        End Function

        ''' <summary>The server's entity, in the data service's workspace, that has the entity type and Id of another tier's.</summary>
        Private Shared Function Find(dataService As IDataServiceInternal, implementation As IEntityImplementation) As IEntityImplementation
            Dim entitySet = dataService.GetEntitySet(EntityValues.DefinitionType(implementation.GetType()))
            Dim row = dataService.Implementation.ExecuteQuery(entitySet.Name & "_SingleOrDefault", New Object() {EntityValues.GetId(implementation)}).SingleOrDefault()
            If row IsNot Nothing Then entitySet.Materialize(row)
            Return row
        End Function
    End Class

    ''' <summary>A query over in-memory rows whose Where filters count a row that reaches a missing value as not matching.</summary>
    Friend Class NullSafeQuery(Of T)
        Implements IOrderedQueryable(Of T)

        Private ReadOnly _provider As NullSafeQueryProvider
        Private ReadOnly _expression As Expression

        Friend Sub New(source As IQueryable(Of T))
            Me.New(New NullSafeQueryProvider(source.Provider), source.Expression)
        End Sub

        Friend Sub New(provider As NullSafeQueryProvider, expression As Expression)
            _provider = provider
            _expression = expression
        End Sub

        Public ReadOnly Property ElementType As Type Implements IQueryable.ElementType
            Get
                Return GetType(T)
            End Get
        End Property

        Public ReadOnly Property Expression As Expression Implements IQueryable.Expression
            Get
                Return _expression
            End Get
        End Property

        Public ReadOnly Property Provider As IQueryProvider Implements IQueryable.Provider
            Get
                Return _provider
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _provider.Enumerate(Of T)(_expression)
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Friend Class NullSafeQueryProvider
        Inherits ExpressionVisitor
        Implements IQueryProvider

        Private ReadOnly _inner As IQueryProvider

        Friend Sub New(inner As IQueryProvider)
            _inner = inner
        End Sub

        Public Function CreateQuery(expression As Expression) As IQueryable Implements IQueryProvider.CreateQuery
            Dim elementType = expression.Type.GetGenericArguments()(0)
            Return DirectCast(Activator.CreateInstance(GetType(NullSafeQuery(Of )).MakeGenericType(elementType), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {Me, expression}, Nothing), IQueryable)
        End Function

        Public Function CreateQuery(Of TElement)(expression As Expression) As IQueryable(Of TElement) Implements IQueryProvider.CreateQuery
            Return New NullSafeQuery(Of TElement)(Me, expression)
        End Function

        Public Function Execute(expression As Expression) As Object Implements IQueryProvider.Execute
            Return _inner.Execute(Visit(expression))
        End Function

        Public Function Execute(Of TResult)(expression As Expression) As TResult Implements IQueryProvider.Execute
            Return _inner.Execute(Of TResult)(Visit(expression))
        End Function

        Friend Function Enumerate(Of T)(expression As Expression) As IEnumerator(Of T)
            Return _inner.CreateQuery(Of T)(Visit(expression)).GetEnumerator()
        End Function

        ''' <summary>
        ''' Only Queryable.Where with a one-parameter predicate is guarded. OrderBy, or First, Any
        ''' and Count given a predicate, run over the objects as written and throw
        ''' NullReferenceException on a missing reference, where a database query would not.
        ''' </summary>
        Protected Overrides Function VisitMethodCall(node As MethodCallExpression) As Expression
            If node.Method.DeclaringType Is GetType(Queryable) AndAlso node.Method.Name = "Where" Then
                Dim predicate = DirectCast(DirectCast(node.Arguments(1), UnaryExpression).Operand, LambdaExpression)
                If predicate.Parameters.Count = 1 Then
                    Dim guarded = GetType(NullSafeQueryProvider).GetMethod(NameOf(Guard), BindingFlags.NonPublic Or BindingFlags.Static).MakeGenericMethod(predicate.Parameters(0).Type)
                    Return Expression.Call(node.Method, Visit(node.Arguments(0)), Expression.Quote(DirectCast(guarded.Invoke(Nothing, New Object() {predicate}), LambdaExpression)))
                End If
            End If
            Return MyBase.VisitMethodCall(node)
        End Function

        Private Shared Function Guard(Of T)(predicate As Expression(Of Func(Of T, Boolean))) As Expression(Of Func(Of T, Boolean))
            ' The predicate is compiled and run in memory. A predicate that calls a method Entity
            ' Framework cannot translate therefore works here, whereas LINQ to Entities throws
            ' NotSupportedException for it.
            Dim test = predicate.Compile()
            Return Function(row) Matches(test, row)
        End Function

        Public Shared Function Matches(Of T)(test As Func(Of T, Boolean), row As T) As Boolean
            Try
                Return test(row)
            Catch ex As NullReferenceException
                Return False
            End Try
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Internal
    ''' <summary>Creates a part's data services and their implementations; each part's factory overrides both.</summary>
    Public MustInherit Class DataServiceFactoryBase
        Implements IDataServiceFactory

        Protected Overridable Function CreateDataService(dataServiceType As Type) As IDataService
            Throw New ArgumentException("No data service of type " & dataServiceType.Name & ".", NameOf(dataServiceType))
        End Function

        Protected Overridable Function CreateDataServiceImplementation(Of TDataService As IDataService)(dataService As TDataService) As IDataServiceImplementation
            Throw New ArgumentException("No data service implementation for " & GetType(TDataService).Name & ".", NameOf(dataService))
        End Function

        Private Function IDataServiceFactory_CreateDataService(dataServiceType As Type) As IDataService Implements IDataServiceFactory.CreateDataService
            Return CreateDataService(dataServiceType)
        End Function

        Private Function IDataServiceFactory_CreateDataServiceImplementation(Of TDataService As IDataService)(dataService As TDataService) As IDataServiceImplementation Implements IDataServiceFactory.CreateDataServiceImplementation
            Return CreateDataServiceImplementation(dataService)
        End Function
    End Class

    ''' <summary>Reads and copies an implementation entity's values through its entity's IImplementation interface.</summary>
    Friend Module EntityValues
        Friend Function ImplementationInterface(implementationType As Type) As Type
            Return implementationType.GetInterfaces().Single(Function(i) i.Name = "IImplementation" AndAlso i.DeclaringType IsNot Nothing)
        End Function

        ''' <summary>The common entity type whose implementation this is.</summary>
        Friend Function DefinitionType(implementationType As Type) As Type
            Return ImplementationInterface(implementationType).DeclaringType.DeclaringType
        End Function

        Friend Function GetId(implementation As IEntityImplementation) As Object
            Return ImplementationInterface(implementation.GetType()).GetProperty("Id").GetValue(implementation)
        End Function

        ''' <summary>Copies the stored values and references; a reference is mapped to the target's tier.</summary>
        Friend Sub Copy(source As IEntityImplementation, target As IEntityImplementation, mapReference As Func(Of IEntityImplementation, IEntityImplementation))
            Dim properties = ImplementationInterface(source.GetType()).GetProperties().Where(Function(p) p.CanWrite).ToList()
            For Each p In properties.Where(Function(x) x.PropertyType IsNot GetType(IEntityImplementation))
                p.SetValue(target, p.GetValue(source))
            Next
            For Each p In properties.Where(Function(x) x.PropertyType Is GetType(IEntityImplementation))
                Dim related = DirectCast(p.GetValue(source), IEntityImplementation)
                p.SetValue(target, If(related Is Nothing, Nothing, mapReference(related)))
            Next
        End Sub
    End Module
End Namespace
