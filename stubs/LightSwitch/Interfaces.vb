' Stands in for the LightSwitch runtime: the interfaces the application's parts and the runtime share.

Namespace Microsoft.LightSwitch
    ''' <summary>Collects what an entity's validation callbacks report while the save pipeline checks it.</summary>
    Public Class EntityValidationResultsBuilder
    End Class

    Public Interface IDataServiceQueryable(Of T)
        Inherits IEnumerable(Of T)
    End Interface

    ''' <summary>
    ''' LightSwitch's interface has members, such as CreateDataWorkspace, that reach the
    ''' application's data. This stub's interface declares none, so calls to them do not build
    ''' against it.
    ''' </summary>
    Public Interface IApplication(Of TDataWorkspace)
    End Interface

    Public Interface IDataService
        ReadOnly Property Details As Details.IDataServiceDetails
    End Interface

    Public Interface IExecutable
        Sub Execute()
    End Interface

    Public Interface IModule
    End Interface

    Public Interface IModuleFactory
        Function GetModule(moduleDefinition As Model.IModuleDefinition) As IModule
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Details
    Public Interface IDataServiceDetails
        ReadOnly Property DataWorkspace As Global.Microsoft.LightSwitch.Framework.Base.DataWorkspaceBase
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Details.Client
    Public Interface IClientApplicationDetails
        Sub InvokeMethod(method As Object, ParamArray args As Object())
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Client
    Public Interface IClientApplication
    End Interface

    ''' <summary>
    ''' This stub's interface declares no members. LightSwitch's IScreenObject declares ones such as
    ''' Save, Refresh and Close, so code that calls them through the interface does not build
    ''' against this stub.
    ''' </summary>
    Public Interface IScreenObject
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Server
    Public Interface IServerApplication
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Threading
    Public Interface IDispatcher
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.ClientGenerated
    Public Interface IClientApplicationFactory
        Function CreateApplication(applicationDefinition As Model.IApplicationDefinition) As Client.IClientApplication
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.ServerGenerated
    Public Interface IServerApplicationFactory
        Function CreateApplication(applicationDefinition As Model.IServiceApplicationDefinition, logicDispatcher As Threading.IDispatcher) As Server.IServerApplication
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Internal
    Public Interface IEntityImplementationHost
        Sub RaisePropertyChanged(propertyName As String)
    End Interface

    Public Interface IEntityImplementation
        ReadOnly Property Host As IEntityImplementationHost
        Sub Initialize(host As IEntityImplementationHost)
    End Interface

    Public Interface ITypeMappingProvider
        Function GetImplementationType(definitionType As Type) As Type
    End Interface

    Public Interface IDataServiceFactory
        Function CreateDataService(dataServiceType As Type) As IDataService
        Function CreateDataServiceImplementation(Of TDataService As IDataService)(dataService As TDataService) As IDataServiceImplementation
    End Interface

    ''' <summary>The tier behind a data service: it creates entity implementations, runs queries and stores changes.</summary>
    Public Interface IDataServiceImplementation
        Function CreateEntity(implementationType As Type) As IEntityImplementation
        ''' <summary>Runs the query method of that name, XSet_Single(OrDefault) by Id, or an entity set name for all its rows.</summary>
        Function ExecuteQuery(queryName As String, arguments As Object()) As IEnumerable(Of IEntityImplementation)
        Sub SaveChanges(changes As IList(Of EntityChange))
    End Interface

    ''' <summary>A data service endpoint of the server that a client data service context calls.</summary>
    Public Interface IDataServiceEndpoint
        Function ExecuteQuery(queryName As String, arguments As Object()) As IList(Of IEntityImplementation)
        ''' <summary>Saves the changes and returns the server's entity implementations, in the order of the changes.</summary>
        Function SaveChanges(changes As IList(Of EntityChange)) As IList(Of IEntityImplementation)
    End Interface

    Public Enum EntityState
        Unchanged
        Added
        Modified
        Deleted
    End Enum

    Public Class EntityChange
        Public Sub New(entitySetName As String, state As EntityState, implementation As IEntityImplementation)
            Me.EntitySetName = entitySetName
            Me.State = state
            Me.Implementation = implementation
        End Sub

        Public ReadOnly Property EntitySetName As String
        Public ReadOnly Property State As EntityState
        Public ReadOnly Property Implementation As IEntityImplementation
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Model
    Public Interface IModuleDefinition
    End Interface

    Public Interface IApplicationDefinition
        Inherits IModuleDefinition
    End Interface

    Public Interface IServiceApplicationDefinition
        Inherits IModuleDefinition
    End Interface

    Public Interface IModuleDefinitionLoader
        Function GetModelResourceManager() As System.Resources.ResourceManager
        Function LoadModelFragments() As IEnumerable(Of System.IO.Stream)
    End Interface

    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class ModuleDefinitionLoaderAttribute
        Inherits Attribute

        Public Sub New(moduleName As String)
            Me.ModuleName = moduleName
        End Sub

        Public ReadOnly Property ModuleName As String
    End Class

    ''' <summary>
    ''' The model of one module as the host reads it from the module's definition loaders: for each screen, the custom
    ''' controls its layout names, with their control types.
    ''' </summary>
    Public Class ModuleDefinition
        Implements IApplicationDefinition, IServiceApplicationDefinition

        Private ReadOnly _controls As New Dictionary(Of String, Dictionary(Of String, String))

        Public Sub New(loaders As IEnumerable(Of IModuleDefinitionLoader))
            For Each loader In loaders
                For Each stream In loader.LoadModelFragments()
                    Using stream
                        For Each screen In XDocument.Load(stream).Descendants().Where(Function(x) x.Name.LocalName = "Screen")
                            Dim controls As New Dictionary(Of String, String)
                            For Each item In screen.Descendants().Where(Function(x) x.Name.LocalName = "CustomControl")
                                controls(CStr(item.Attribute("Name"))) = CStr(item.Attribute("Type"))
                            Next
                            _controls(CStr(screen.Attribute("Name"))) = controls
                        Next
                    End Using
                Next
            Next
        End Sub

        ''' <summary>The custom controls of a screen by name, each with its assembly-qualified type name.</summary>
        Public Function GetCustomControls(screenName As String) As IDictionary(Of String, String)
            Dim controls As Dictionary(Of String, String) = Nothing
            If _controls.TryGetValue(screenName, controls) Then Return controls
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Presentation
    Public Class ControlAvailableEventArgs
        Inherits EventArgs

        Public Sub New(control As Object)
            Me.Control = control
        End Sub

        Public ReadOnly Property Control As Object
    End Class
End Namespace
