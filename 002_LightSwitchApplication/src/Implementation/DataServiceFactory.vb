Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Base
Imports System
Imports System.ComponentModel.Composition
Imports System.Windows
Imports Microsoft.LightSwitch.Client.Implementation
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.ClientGenerated.Implementation
Namespace Implementation
    ''' <summary>
    ''' Exported to MEF as the shared IDataServiceFactory, so the container builds one instance and
    ''' gives that same factory to every import of the interface.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    <Export(GetType(Microsoft.LightSwitch.Internal.IDataServiceFactory))> _
    <PartCreationPolicy(CreationPolicy.Shared)> _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public Class DataServiceFactory
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.DataServiceFactory
        ''' <summary>
        ''' The match uses Type.Equals, so only ApplicationData itself qualifies; a type derived
        ''' from it is not matched here and is handled by the base factory instead.
        ''' </summary>
        Protected Overrides Function CreateDataService(ByVal dataServiceType As System.Type) As Microsoft.LightSwitch.IDataService
            ' Only ApplicationData is built here. Any other service type goes to the base factory.
            If dataServiceType.Equals(GetType(ApplicationData)) Then
                Return New ApplicationData()
            End If
            Return MyBase.CreateDataService(dataServiceType)
        End Function
        ''' <summary>
        ''' Runs after a service exists and builds its client-side context. The test is on the
        ''' generic argument TDataService, not on the runtime type of dataService, so an
        ''' ApplicationData passed as plain IDataService goes to the base.
        ''' </summary>
        Protected Overrides Function CreateDataServiceImplementation(Of TDataService As Microsoft.LightSwitch.IDataService)(ByVal dataService As TDataService) As Microsoft.LightSwitch.Internal.IDataServiceImplementation
            If GetType(TDataService).Equals(GetType(ApplicationData)) Then
                ' Relative service address passed to CreateServiceUri. If the ApplicationData.svc
                ' endpoint moves, this path must change with it.
                Return New ApplicationDataObjectContext(Microsoft.LightSwitch.ClientGenerated.Implementation.DataServiceContext.CreateServiceUri("../ApplicationData.svc"))
            End If
            ' Every other service type is resolved by the base class.
            Return MyBase.CreateDataServiceImplementation(dataService)
        End Function
    End Class
End Namespace
