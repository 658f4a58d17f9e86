' Supplies the client runtime with its application object through two composition exports.
' ApplicationFactory builds a LightSwitchApplication.Application from the application definition
' it is handed. ModuleFactory builds nothing and answers module requests with Application.Current.
' Both classes are marked Shared, so a composition container keeps a single instance of each.
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Framework.Base
Imports System
Namespace Implementation
    <System.Diagnostics.DebuggerNonUserCode()> _
    <Export(GetType(Microsoft.LightSwitch.ClientGenerated.IClientApplicationFactory))> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <PartCreationPolicy(CreationPolicy.Shared)> _
    Public NotInheritable Class ApplicationFactory
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.ClientApplicationFactory

        Protected Overrides Function CreateApplication( _
                    ByVal applicationDefinition As Microsoft.LightSwitch.Model.IApplicationDefinition) _
                    As Microsoft.LightSwitch.Client.IClientApplication
            ' Each call builds a new Application, because the Shared policy limits how many
            ' factory instances exist, not how many applications the factory creates.
            Return New LightSwitchApplication.Application(applicationDefinition)
        End Function
    End Class
End Namespace
Namespace Implementation
    <ModuleFactoryAttribute("LightSwitchApplication")> _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Export(GetType(Microsoft.LightSwitch.IModuleFactory))> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    <PartCreationPolicy(CreationPolicy.Shared)> _
    Public NotInheritable Class ModuleFactory
        Inherits Microsoft.LightSwitch.Framework.Base.ModuleFactory

        Public Overrides Function GetModule(ByVal moduleDefinition As Microsoft.LightSwitch.Model.IModuleDefinition) As Microsoft.LightSwitch.IModule
            ' The module definition argument is never read, so every module request served by this
            ' factory gets the same current application object.
            Return LightSwitchApplication.Application.Current

        End Function
    End Class
End Namespace
