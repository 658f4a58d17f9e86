' Stands in for the LightSwitch runtime: the server and client applications, their details and their factories, which
' the host gets from each part through MEF.
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.Framework.Server
    Public MustInherit Class ServerApplication(Of TApplication, TDetails)
        Inherits ApplicationObject
        Implements LightSwitch.Server.IServerApplication, IModule

        Protected Sub New(applicationDefinition As Model.IServiceApplicationDefinition)
            MyBase.New(applicationDefinition)
        End Sub

        Public Shared Shadows ReadOnly Property Current As ServerApplication(Of TApplication, TDetails)
            Get
                Return TryCast(ApplicationObject.Current, ServerApplication(Of TApplication, TDetails))
            End Get
        End Property
    End Class

    Public MustInherit Class ServerApplication(Of TApplication, TDetails, TDataWorkspace)
        Inherits ServerApplication(Of TApplication, TDetails)
        Implements IApplication(Of TDataWorkspace)

        Protected Sub New(applicationDefinition As Model.IServiceApplicationDefinition, logicDispatcher As Threading.IDispatcher)
            MyBase.New(applicationDefinition)
        End Sub

        Public ReadOnly Property Details As TDetails
            Get
                Return DirectCast(DetailsObject, TDetails)
            End Get
        End Property
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework.Server
    Public MustInherit Class ServerApplicationDetails(Of TApplication, TDetails)
        Inherits ApplicationDetails(Of TApplication, TDetails)
    End Class

    Public MustInherit Class ServerApplicationDetails(Of TApplication, TDetails, TPropertySet, TCommandSet, TMethodSet)
        Inherits ApplicationDetails(Of TApplication, TDetails, TPropertySet, TCommandSet, TMethodSet)
    End Class

    Public MustInherit Class ServerApplicationPropertySet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class

    Public MustInherit Class ServerApplicationCommandSet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class

    Public MustInherit Class ServerApplicationMethodSet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class
End Namespace

Namespace Microsoft.LightSwitch.ServerGenerated.Implementation
    Public MustInherit Class ServerApplicationFactory
        Implements IServerApplicationFactory

        <Import>
        Public Property DataServiceFactory As IDataServiceFactory

        <Import>
        Public Property TypeMappingProvider As ITypeMappingProvider

        Protected MustOverride Function CreateApplication(applicationDefinition As Model.IServiceApplicationDefinition, logicDispatcher As Threading.IDispatcher) As LightSwitch.Server.IServerApplication

        Private Function Create(applicationDefinition As Model.IServiceApplicationDefinition, logicDispatcher As Threading.IDispatcher) As LightSwitch.Server.IServerApplication Implements IServerApplicationFactory.CreateApplication
            Dim application = CreateApplication(applicationDefinition, logicDispatcher)
            DirectCast(application, ApplicationObject).Attach(DataServiceFactory, TypeMappingProvider)
            Return application
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Client
    Public MustInherit Class ClientApplication(Of TApplication, TDetails)
        Inherits ApplicationObject
        Implements LightSwitch.Client.IClientApplication, IModule

        Protected Sub New(applicationDefinition As Model.IApplicationDefinition)
            MyBase.New(applicationDefinition)
        End Sub

        Public Shared Shadows ReadOnly Property Current As ClientApplication(Of TApplication, TDetails)
            Get
                Return TryCast(ApplicationObject.Current, ClientApplication(Of TApplication, TDetails))
            End Get
        End Property

        ''' <summary>The screens shown so far, the latest last.</summary>
        Public ReadOnly Property ActiveScreens As New List(Of LightSwitch.Client.IScreenObject)
    End Class

    Public MustInherit Class ClientApplication(Of TApplication, TDetails, TDataWorkspace)
        Inherits ClientApplication(Of TApplication, TDetails)
        Implements IApplication(Of TDataWorkspace)

        Protected Sub New(applicationDefinition As Model.IApplicationDefinition)
            MyBase.New(applicationDefinition)
        End Sub

        Public ReadOnly Property Details As TDetails
            Get
                Return DirectCast(DetailsObject, TDetails)
            End Get
        End Property
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework.Client
    Public MustInherit Class ClientApplicationDetails(Of TApplication, TDetails)
        Inherits ApplicationDetails(Of TApplication, TDetails)
    End Class

    Public MustInherit Class ClientApplicationDetails(Of TApplication, TDetails, TPropertySet, TCommandSet, TMethodSet)
        Inherits ApplicationDetails(Of TApplication, TDetails, TPropertySet, TCommandSet, TMethodSet)
        Implements LightSwitch.Details.Client.IClientApplicationDetails

        Public Sub InvokeMethod(method As Object, ParamArray args As Object()) Implements LightSwitch.Details.Client.IClientApplicationDetails.InvokeMethod
            DirectCast(method, IApplicationMethod).Invoke(args)
        End Sub

        Protected Overridable Function CreateScreen(screenName As String, ParamArray args As Object()) As LightSwitch.Client.IScreenObject
            Throw New ArgumentException("The application has no screen " & screenName & ".", NameOf(screenName))
        End Function

        ''' <summary>Creates the screen through its factory, runs its life cycle and shows it with its custom controls.</summary>
        Public Sub ShowScreen(screenId As String, createScreen As Func(Of LightSwitch.Client.IScreenObject), args As IEnumerable(Of Object))
            Dim screen = DirectCast(createScreen(), Global.Microsoft.LightSwitch.Framework.Client.ScreenObject)
            Dim application = DirectCast(Me.Application, Global.Microsoft.LightSwitch.Framework.Client.ClientApplication(Of TApplication, TDetails))
            application.ActiveScreens.Add(screen)
            screen.Show(screenId.Substring(screenId.IndexOf(":"c) + 1), application.Definition)
        End Sub
    End Class

    Public MustInherit Class ClientApplicationPropertySet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class

    Public MustInherit Class ClientApplicationCommandSet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class

    Public MustInherit Class ClientApplicationMethodSet(Of TApplication, TDetails)
        Inherits DetailsSet
    End Class
End Namespace

Namespace Microsoft.LightSwitch.ClientGenerated.Implementation
    Public MustInherit Class ClientApplicationFactory
        Implements IClientApplicationFactory

        <Import>
        Public Property DataServiceFactory As IDataServiceFactory

        <Import>
        Public Property TypeMappingProvider As ITypeMappingProvider

        Protected MustOverride Function CreateApplication(applicationDefinition As Model.IApplicationDefinition) As LightSwitch.Client.IClientApplication

        Private Function Create(applicationDefinition As Model.IApplicationDefinition) As LightSwitch.Client.IClientApplication Implements IClientApplicationFactory.CreateApplication
            Dim application = CreateApplication(applicationDefinition)
            DirectCast(application, ApplicationObject).Attach(DataServiceFactory, TypeMappingProvider)
            Return application
        End Function
    End Class
End Namespace
