

' Maps the module named LightSwitchServiceApplication onto the running Application instance.
Namespace LightSwitchApplication.Implementation

  ''' <summary>
  ''' Exported as IModuleFactory and tagged with the module name through ModuleFactoryAttribute; the
  ''' Shared policy gives one factory per container.
  ''' </summary>
  <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.Composition.ExportAttribute(GetType(Global.Microsoft.LightSwitch.IModuleFactory)), Global.System.ComponentModel.Composition.PartCreationPolicyAttribute(Global.System.ComponentModel.Composition.CreationPolicy.Shared), Global.Microsoft.LightSwitch.Framework.Base.ModuleFactoryAttribute("LightSwitchServiceApplication")> _
  Public NotInheritable Class ModuleFactory
    Inherits Global.Microsoft.LightSwitch.Framework.Base.ModuleFactory

    ''' <summary>
    ''' The moduleDefinition argument is never read: whatever definition is passed, the result is
    ''' whatever Application.Current holds at call time.
    ''' </summary>
    Public Overloads Overrides Function GetModule(ByVal moduleDefinition As Global.Microsoft.LightSwitch.Model.IModuleDefinition) As Global.Microsoft.LightSwitch.IModule
      Return [Application].Current
    End Function

  End Class

End Namespace
