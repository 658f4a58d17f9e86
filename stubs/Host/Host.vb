' Stands in for the LightSwitch host that loads an application: it does the host's part and no more. It composes the
' server and the client part with MEF, creates the server application, makes the server's data service endpoints
' reachable by their addresses, creates the client application and shows its main screen.
Imports System.ComponentModel.Composition.Hosting
Imports System.Reflection
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.Model

Public NotInheritable Class Host
    Public Shared Sub Main()
        StartServer()
        Dim application As Object = StartClient()
        application.ShowMain()
    End Sub

    ''' <summary>Creates the server application, which then runs on this thread, and registers its endpoints.</summary>
    Public Shared Function StartServer() As Server.IServerApplication
        Dim part = Assembly.Load("LightSwitchApplication.Server")
        Dim container As New CompositionContainer(New AssemblyCatalog(part))
        Dim definition As New ModuleDefinition(container.GetExportedValues(Of IModuleDefinitionLoader)())
        Dim application = container.GetExportedValue(Of ServerGenerated.IServerApplicationFactory)().CreateApplication(definition, Nothing)
        For Each endpointType In part.GetTypes().Where(Function(t) Not t.IsAbstract AndAlso GetType(IDataServiceEndpoint).IsAssignableFrom(t))
            Dim serviceName = endpointType.Name.Substring(0, endpointType.Name.Length - "DataService".Length)
            ClientGenerated.Implementation.DataServiceContext.RegisterEndpoint("../" & serviceName & ".svc", DirectCast(Activator.CreateInstance(endpointType), IDataServiceEndpoint))
        Next
        Return application
    End Function

    ''' <summary>Creates the client application, which then runs on this thread, and returns it as its module.</summary>
    Public Shared Function StartClient() As IModule
        Dim container As New CompositionContainer(New AssemblyCatalog(Assembly.Load("LightSwitchApplication.Client")))
        Dim definition As New ModuleDefinition(container.GetExportedValues(Of IModuleDefinitionLoader)())
        container.GetExportedValue(Of ClientGenerated.IClientApplicationFactory)().CreateApplication(definition)
        Return container.GetExportedValue(Of IModuleFactory)().GetModule(definition)
    End Function
End Class
