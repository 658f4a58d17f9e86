Imports System.CodeDom.Compiler
Imports System.ComponentModel

Namespace LightSwitchApplication

    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public NotInheritable Class Application
        Inherits Global.Microsoft.LightSwitch.Framework.Server.ServerApplication(Of Application, Application.DetailsClass, DataWorkspace)

        <DebuggerNonUserCode()>
        Public Sub New(ByVal applicationDefinition As Global.Microsoft.LightSwitch.Model.IServiceApplicationDefinition, ByVal logicDispatcher As Global.Microsoft.LightSwitch.Threading.IDispatcher)
            MyBase.New(applicationDefinition, logicDispatcher)
            Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of Application, Application.DetailsClass).Initialize(Me)
        End Sub

        <DebuggerNonUserCode()>
        Public Shared Shadows ReadOnly Property Current As Application
            Get
                Return DirectCast(Global.Microsoft.LightSwitch.Framework.Server.ServerApplication(Of Application, Application.DetailsClass).Current, Application)
            End Get
        End Property

        <DebuggerNonUserCode()>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public NotInheritable Class DetailsClass
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationDetails(Of Application, Application.DetailsClass, Application.DetailsClass.PropertySet, Application.DetailsClass.CommandSet, Application.DetailsClass.MethodSet)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Private Shared ReadOnly __ApplicationEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of Application, Application.DetailsClass).Entry

            Shared Sub New()
                __ApplicationEntry = New Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationDetails(Of Application, Application.DetailsClass).Entry(New Action(Of Application)(AddressOf __Application_Initialized))
            End Sub

            Private Shared Sub __Application_Initialized(ByVal a As Application)
            End Sub

            Public Sub New()
            End Sub

            Public Shadows ReadOnly Property Properties As Application.DetailsClass.PropertySet
                Get
                    Return MyBase.Properties
                End Get
            End Property

            Public Shadows ReadOnly Property Commands As Application.DetailsClass.CommandSet
                Get
                    Return MyBase.Commands
                End Get
            End Property

            Public Shadows ReadOnly Property Methods As Application.DetailsClass.MethodSet
                Get
                    Return MyBase.Methods
                End Get
            End Property

            <EditorBrowsable(EditorBrowsableState.Never)>
            <DebuggerNonUserCode()>
            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            Public NotInheritable Class PropertySet
                Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationPropertySet(Of Application, Application.DetailsClass)

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            <DebuggerNonUserCode()>
            <EditorBrowsable(EditorBrowsableState.Never)>
            Public NotInheritable Class CommandSet
                Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationCommandSet(Of Application, Application.DetailsClass)

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

            <DebuggerNonUserCode()>
            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            <EditorBrowsable(EditorBrowsableState.Never)>
            Public NotInheritable Class MethodSet
                Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationMethodSet(Of Application, Application.DetailsClass)

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            <DebuggerNonUserCode()>
            <EditorBrowsable(EditorBrowsableState.Never)>
            Friend NotInheritable Class PropertySetProperties

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

            <EditorBrowsable(EditorBrowsableState.Never)>
            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            <DebuggerNonUserCode()>
            Friend NotInheritable Class CommandSetProperties

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

            <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
            <DebuggerNonUserCode()>
            <EditorBrowsable(EditorBrowsableState.Never)>
            Friend NotInheritable Class MethodSetProperties

                <DebuggerNonUserCode()>
                Public Sub New()
                End Sub
            End Class

        End Class

    End Class
End Namespace
