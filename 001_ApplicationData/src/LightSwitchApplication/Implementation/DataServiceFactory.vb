' Builds the data service and its implementation wrapper for ApplicationData, and passes every
' other type to the base factory. It is exported as IDataServiceFactory with a shared creation
' policy, so a composition container hands all importers one instance.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.ServerGenerated
Imports System
Imports System.ComponentModel.Composition

Namespace LightSwitchApplication.Implementation
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <PartCreationPolicy(CreationPolicy.Shared)>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Export(GetType(IDataServiceFactory))>
    Public Class DataServiceFactory
        Inherits Microsoft.LightSwitch.ServerGenerated.Implementation.DataServiceFactory

        Protected Overrides Function CreateDataService(dataServiceType As System.Type) As IDataService
            ' Only an exact type match counts here, so a type derived from ApplicationData goes to
            ' the base.
            If dataServiceType.Equals(GetType(ApplicationData)) Then
                Return New ApplicationDataService()
            End If
            Return MyBase.CreateDataService(dataServiceType)
        End Function

        Protected Overrides Function CreateDataServiceImplementation(Of TDataService As IDataService)(dataService As TDataService) As IDataServiceImplementation
            ' The test uses the generic argument rather than the runtime type of dataService. A
            ' call made with a wider type argument therefore goes to the base.
            If GetType(TDataService).Equals(GetType(ApplicationData)) Then
                Return New ApplicationDataServiceImplementation(dataService)
            End If
            Return MyBase.CreateDataServiceImplementation(dataService)
        End Function
    End Class

End Namespace
