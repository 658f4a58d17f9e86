' Supplies the server application object to the LightSwitch runtime through a single factory that
' MEF shares.
Namespace LightSwitchApplication.Implementation

  ''' <summary>
  ''' Exported under IServerApplicationFactory with a Shared creation policy, so a container hands
  ''' the same instance to every import.
  ''' </summary>
  <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.Composition.ExportAttribute(GetType(Global.Microsoft.LightSwitch.ServerGenerated.IServerApplicationFactory)), Global.System.ComponentModel.Composition.PartCreationPolicyAttribute(Global.System.ComponentModel.Composition.CreationPolicy.Shared)> _
  Public NotInheritable Class ApplicationFactory
    Inherits Global.Microsoft.LightSwitch.ServerGenerated.Implementation.ServerApplicationFactory

    ''' <summary>
    ''' Each call builds a new Application from the given definition and dispatcher; nothing is
    ''' cached in this class.
    ''' </summary>
    Protected Overloads Overrides Function CreateApplication(ByVal applicationDefinition As Global.Microsoft.LightSwitch.Model.IServiceApplicationDefinition, ByVal logicDispatcher As Global.Microsoft.LightSwitch.Threading.IDispatcher) As Global.Microsoft.LightSwitch.Server.IServerApplication
      Return New Application(applicationDefinition, logicDispatcher)
    End Function

  End Class

End Namespace
