' Lets the LightSwitch runtime find the service application's model through MEF. The class is
' exported as an IModuleDefinitionLoader, and on request it returns every embedded .lsml resource
' of its own assembly as a stream.
Imports System.ComponentModel.Composition
Imports System.Collections.Generic
Imports System.Reflection
Imports System.Resources
Imports System.IO

Imports Microsoft.LightSwitch.Model

Namespace LightSwitchApplication
    ''' <summary>
    ''' Provides the MEF export for the model fragments
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
    <ModuleDefinitionLoader("LightSwitchServiceApplication")>
    <Export(GetType(IModuleDefinitionLoader))>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Class ServiceModuleLoader
        Implements IModuleDefinitionLoader

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
        End Sub

        Public Function GetModelResourceManager() As ResourceManager Implements IModuleDefinitionLoader.GetModelResourceManager
            ' Returning Nothing supplies no resource manager for the model.
            Return Nothing
        End Function

        Public Function LoadModelFragments() As IEnumerable(Of Stream) Implements IModuleDefinitionLoader.LoadModelFragments
            Dim currentAssembly As Assembly = Assembly.GetExecutingAssembly()
            Dim modelStreams As New List(Of Stream)()
            ' GetExecutingAssembly returns this class's own assembly, so only resources compiled
            ' into it are searched. The case-insensitive test also accepts names ending in
            ' ".LSML". If no name matches, the method returns an empty list rather than Nothing,
            ' and matching streams are returned to the caller still open.
            For Each resourceName As String In currentAssembly.GetManifestResourceNames()
                If resourceName.EndsWith(".lsml", StringComparison.OrdinalIgnoreCase) Then
                    modelStreams.Add(currentAssembly.GetManifestResourceStream(resourceName))
                End If
            Next
            Return modelStreams
        End Function
    End Class
End Namespace
