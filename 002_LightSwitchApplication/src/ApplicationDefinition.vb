' Connects a LightSwitch client application to three screens, FrmReOffDesigner, FrmReOffPrint and
' Main, and loads the application model from embedded resources. Application has one Show method
' per screen. Each Show method passes a method entry and its arguments to the details object. The
' MethodSetProperties entries then reach per-instance state through stubs, and their invoke
' callbacks call ShowScreen with a factory for the screen. CommandSetProperties adds commands for
' the two parameterless screens; each runs by creating an invocation of the method with the same
' name. The shared constructor of DetailsClass makes sure all shared entries exist, and
' ClientModuleLoader is exported for discovery and returns every embedded .lsml resource as a
' stream.
Imports Microsoft.LightSwitch.Client.Internal
Imports Microsoft.LightSwitch.Client.Internal.CustomControls
Imports Microsoft.LightSwitch.Client.Internal.ScreenExtensions
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Framework.Client
Imports System.Diagnostics.CodeAnalysis
Imports System.Linq.Expressions
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework.Client
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Threading
Imports Microsoft.LightSwitch.Utilities


''' <summary>
''' The base class is parameterized by this class, its DetailsClass and DataWorkspace, so Current,
''' Details and Methods come back already typed as these members and need no casts at the call sites
''' below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public NotInheritable Class Application
    Inherits Microsoft.LightSwitch.Framework.Client.ClientApplication(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass, Global.LightSwitchApplication.DataWorkspace)
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal applicationDefinition As Microsoft.LightSwitch.Model.IApplicationDefinition)
        MyBase.New(applicationDefinition)
        ' The base constructor runs first, so the application object exists before Initialize
        ' attaches the typed details to it. The Show methods below read Me.Details, so they depend
        ' on this step having run.
        Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Initialize(Me)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Shadows ReadOnly Property Current As Global.LightSwitchApplication.Application
        Get
            ' Shadows hides the base Current so callers get the typed instance. CType passes
            ' Nothing through unchanged and throws InvalidCastException if the running application
            ' is of another type.
            Return CType(Global.Microsoft.LightSwitch.Framework.Client.ClientApplication(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Current,Global.LightSwitchApplication.Application)
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Sub ShowFrmReOffDesigner()
        ' Only the method entry is passed, with no argument array. The entry's InvokeMethod
        ' callback in MethodSetProperties is what opens the screen.
        DirectCast(Me.Details, Global.Microsoft.LightSwitch.Details.Client.IClientApplicationDetails).InvokeMethod(Me.Details.Methods.ShowFrmReOffDesigner)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Sub ShowFrmReOffPrint(ByVal RgOffID As Integer)
        ' The id travels boxed in a one-element array. Both the print invoke callback and
        ' CreateScreen read it back as args(0) with CInt, so its position in the array is the
        ' contract. For example, ShowFrmReOffPrint(42) ends in FrmReOffPrint.CreateInstance(42).
        DirectCast(Me.Details, Global.Microsoft.LightSwitch.Details.Client.IClientApplicationDetails).InvokeMethod(Me.Details.Methods.ShowFrmReOffPrint, New Object() {RgOffID})
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Sub ShowMain()
        ' Takes the same route as ShowFrmReOffDesigner and ends at the Main screen's factory.
        DirectCast(Me.Details, Global.Microsoft.LightSwitch.Details.Client.IClientApplicationDetails).InvokeMethod(Me.Details.Methods.ShowMain)
    End Sub
    
    ''' <summary>
    ''' Holds one private Data field per method and per command. The shared Entry objects in the
    ''' nested Properties classes describe these members once for all instances and reach each
    ''' instance's fields through stubs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Client.ClientApplicationDetails(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass, Global.LightSwitchApplication.Application.DetailsClass.PropertySet, Global.LightSwitchApplication.Application.DetailsClass.CommandSet, Global.LightSwitchApplication.Application.DetailsClass.MethodSet)
        
        Shared Sub New()
            ' Builds the application entry with the two lifecycle callbacks. Both handlers below
            ' have empty bodies, so initialization and login add no behaviour of their own here.
            __ApplicationEntry = New Microsoft.LightSwitch.Details.Framework.Client.ClientApplicationDetails(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry(AddressOf __Application_Initialized, AddressOf __Application_LoggedIn)
            
            ' Reading one shared field of CommandSetProperties and of MethodSetProperties forces
            ' each class's shared initializers to run. As a result, every command and method entry
            ' exists once DetailsClass itself is initialized; the two locals are needed only for
            ' that side effect.
            Dim commandSetProperties1Item As Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = Global.LightSwitchApplication.Application.DetailsClass.CommandSetProperties.ShowFrmReOffDesigner
            Dim methodSetProperties1Item As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = Global.LightSwitchApplication.Application.DetailsClass.MethodSetProperties.ShowFrmReOffDesigner
        End Sub
        
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private Shared ReadOnly __ApplicationEntry As Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry
        
        ''' <summary>
        ''' Per-instance state for the method entries. The MethodSetProperties stubs pass these
        ''' fields to framework callbacks by name, so renaming a field means changing its stub too.
        ''' </summary>
        Private _ShowFrmReOffDesignerMethod As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data
        
        Private _ShowFrmReOffPrintMethod As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data
        
        Private _ShowMainMethod As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data
        
        ''' <summary>
        ''' Command state exists only for ShowFrmReOffDesigner and ShowMain. ShowFrmReOffPrint has a
        ''' method entry but no command entry, so Commands exposes two members.
        ''' </summary>
        Private _ShowFrmReOffDesignerCommand As Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data
        
        Private _ShowMainCommand As Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data
        
        ''' <summary>
        ''' Registered as the Initialized callback of __ApplicationEntry in the shared constructor;
        ''' the LoggedIn handler below is registered the same way.
        ''' </summary>
        Private Shared Sub __Application_Initialized(ByVal app As Global.LightSwitchApplication.Application)
        End Sub
        
        Private Shared Sub __Application_LoggedIn(ByVal app As Global.LightSwitchApplication.Application)
        End Sub
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' These three properties re-expose the base sets with this class's concrete types, so code
        ''' such as the Show methods can reach Methods.ShowMain and the others directly.
        ''' </summary>
        Public Overloads ReadOnly Property Properties As Global.LightSwitchApplication.Application.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        Public Overloads ReadOnly Property Commands As Global.LightSwitchApplication.Application.DetailsClass.CommandSet
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Overloads ReadOnly Property Methods As Global.LightSwitchApplication.Application.DetailsClass.MethodSet
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Maps a bare screen name to a new screen instance. Names not listed here fall through to
        ''' the base implementation unchanged.
        ''' </summary>
        Protected Overrides Function CreateScreen(ByVal screenName As String, ByVal ParamArray args As Object()) As Microsoft.LightSwitch.Client.IScreenObject
            Select Case screenName
                Case "FrmReOffDesigner"
                    Return FrmReOffDesigner.CreateInstance()
                Case "FrmReOffPrint"
                    ' args is a plain Object array here. An empty array throws
                    ' IndexOutOfRangeException, and a value that cannot convert to Integer throws
                    ' InvalidCastException before the screen is created.
                    Return FrmReOffPrint.CreateInstance(CInt(args(0)))
                Case "Main"
                    Return Main.CreateInstance()
                Case Else
                    Return MyBase.CreateScreen(screenName, args)
            End Select
        End Function
        
        ''' <summary>
        ''' Declares no members beyond the base set, which matches the empty PropertySetProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Client.ClientApplicationPropertySet(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
        End Class
        
        ''' <summary>
        ''' Each property fetches the item the base store holds for the shared CommandSetProperties
        ''' entry and casts it to the command type, so the shared entry acts as the lookup key for
        ''' this instance's command.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public NotInheritable Class CommandSet
            Inherits Microsoft.LightSwitch.Details.Framework.Client.ClientApplicationCommandSet(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
            
            Public ReadOnly Property ShowFrmReOffDesigner As Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
                Get
                    Return DirectCast(MyBase.GetItem(Global.LightSwitchApplication.Application.DetailsClass.CommandSetProperties.ShowFrmReOffDesigner),Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass))
                End Get
            End Property
            
            Public ReadOnly Property ShowMain As Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
                Get
                    Return DirectCast(MyBase.GetItem(Global.LightSwitchApplication.Application.DetailsClass.CommandSetProperties.ShowMain),Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Same lookup pattern as CommandSet, but keyed by the MethodSetProperties entries; it is
        ''' the only place ShowFrmReOffPrint is exposed as a member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public NotInheritable Class MethodSet
            Inherits Microsoft.LightSwitch.Details.Framework.Client.ClientApplicationMethodSet(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
            
            Public ReadOnly Property ShowFrmReOffDesigner As Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
                Get
                    Return DirectCast(MyBase.GetItem(Global.LightSwitchApplication.Application.DetailsClass.MethodSetProperties.ShowFrmReOffDesigner),Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass))
                End Get
            End Property
            
            Public ReadOnly Property ShowFrmReOffPrint As Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
                Get
                    Return DirectCast(MyBase.GetItem(Global.LightSwitchApplication.Application.DetailsClass.MethodSetProperties.ShowFrmReOffPrint),Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass))
                End Get
            End Property
            
            Public ReadOnly Property ShowMain As Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass)
                Get
                    Return DirectCast(MyBase.GetItem(Global.LightSwitchApplication.Application.DetailsClass.MethodSetProperties.ShowMain),Global.Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Declares no shared entries, so the application contributes no properties of its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend NotInheritable Class PropertySetProperties
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
        End Class
        
        ''' <summary>
        ''' Each entry pairs a name with two things: a stub that reaches the per-instance Data
        ''' field, and a factory that builds the executable object the command runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend NotInheritable Class CommandSetProperties
            
            ''' <summary>
            ''' The factory ties this command to the method of the same name, so executing the
            ''' command and calling ShowFrmReOffDesigner both end in the same invoke callback.
            ''' </summary>
            Public Shared ReadOnly ShowFrmReOffDesigner As Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry("ShowFrmReOffDesigner", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data)(AddressOf _ShowFrmReOffDesigner_Stub), AddressOf _ShowFrmReOffDesigner_CreateExecutableObject)
            
            Public Shared ReadOnly ShowMain As Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry("ShowMain", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data)(AddressOf _ShowMain_Stub), AddressOf _ShowMain_CreateExecutableObject)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
            
            ''' <summary>
            ''' Lets one shared entry act on a single instance. The stub forwards the callback to
            ''' d's own _ShowFrmReOffDesignerCommand field, together with the pass-through state sf.
            ''' </summary>
            Private Shared Sub _ShowFrmReOffDesigner_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data), ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ShowFrmReOffDesignerCommand, sf)
            End Sub
            
            Private Shared Function _ShowFrmReOffDesigner_CreateExecutableObject(ByVal d As Global.LightSwitchApplication.Application.DetailsClass) As Microsoft.LightSwitch.IExecutable
                ' Creates a fresh invocation of the parameterless method each time the command
                ' needs an executable object.
                Return d.Methods.ShowFrmReOffDesigner.CreateInvocation()
            End Function
            
            Private Shared Sub _ShowMain_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.Base.ApplicationCommand(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data), ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal sf As Object)
                ' Same pattern as the designer stub, but targets _ShowMainCommand.
                c.Invoke(d, d._ShowMainCommand, sf)
            End Sub
            
            Private Shared Function _ShowMain_CreateExecutableObject(ByVal d As Global.LightSwitchApplication.Application.DetailsClass) As Microsoft.LightSwitch.IExecutable
                Return d.Methods.ShowMain.CreateInvocation()
            End Function
        End Class
        
        ''' <summary>
        ''' Each method entry supplies three callbacks: a stub that reaches its Data field, a
        ''' CanInvoke check, and the InvokeMethod body that opens the screen.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Friend NotInheritable Class MethodSetProperties
            
            Public Shared ReadOnly ShowFrmReOffDesigner As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry("ShowFrmReOffDesigner", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data)(AddressOf _ShowFrmReOffDesigner_Stub), AddressOf _ShowFrmReOffDesigner_CanInvoke, AddressOf _ShowFrmReOffDesigner_InvokeMethod)
            
            Public Shared ReadOnly ShowFrmReOffPrint As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry("ShowFrmReOffPrint", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data)(AddressOf _ShowFrmReOffPrint_Stub), AddressOf _ShowFrmReOffPrint_CanInvoke, AddressOf _ShowFrmReOffPrint_InvokeMethod)
            
            Public Shared ReadOnly ShowMain As Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Entry("ShowMain", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data)(AddressOf _ShowMain_Stub), AddressOf _ShowMain_CanInvoke, AddressOf _ShowMain_InvokeMethod)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
            End Sub
            
            Private Shared Sub _ShowFrmReOffDesigner_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data), ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal sf As Object)
                ' Forwards the callback to this instance's _ShowFrmReOffDesignerMethod, so
                ' per-instance method state is reached through the shared entry.
                c.Invoke(d, d._ShowFrmReOffDesignerMethod, sf)
            End Sub
            
            Private Shared Function _ShowFrmReOffDesigner_CanInvoke(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object), ByVal ex As System.Exception) As System.Exception
                ' If(True, Nothing, ex) evaluates to Nothing whatever args and ex hold. The
                ' incoming exception is discarded and the arguments are not checked.
                Return If(True, Nothing, ex)
            End Function
            
            Private Shared Sub _ShowFrmReOffDesigner_InvokeMethod(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object))
                ' argsEditsExist is fixed at False, so the guard below always passes and
                ' ShowScreen is reached on every call.
                Dim argsEditsExist = False
                If Not argsEditsExist Then
                    ' ShowScreen receives the module-qualified screen name, a factory delegate
                    ' rather than a built instance, and the original args; the screen is built
                    ' only when the factory is called. CreateScreen, by contrast, matches the bare
                    ' name FrmReOffDesigner.
                    d.ShowScreen("LightSwitchApplication:FrmReOffDesigner", Function() FrmReOffDesigner.CreateInstance(), CType(args,IEnumerable(Of Object)))
                End If
            End Sub
            
            Private Shared Sub _ShowFrmReOffPrint_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data), ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ShowFrmReOffPrintMethod, sf)
            End Sub
            
            Private Shared Function _ShowFrmReOffPrint_CanInvoke(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object), ByVal ex As System.Exception) As System.Exception
                ' Also returns Nothing unconditionally. A missing or non-integer id is not
                ' rejected here and surfaces only when the factory reads args(0).
                Return If(True, Nothing, ex)
            End Function
            
            Private Shared Sub _ShowFrmReOffPrint_InvokeMethod(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object))
                Dim argsEditsExist = False
                If Not argsEditsExist Then
                    ' The lambda captures args and converts args(0) with CInt only when it is
                    ' invoked. For example, args holding a boxed 42 yields
                    ' FrmReOffPrint.CreateInstance(42), while an empty ReadOnlyCollection throws
                    ' ArgumentOutOfRangeException at that point.
                    d.ShowScreen("LightSwitchApplication:FrmReOffPrint", Function() FrmReOffPrint.CreateInstance(CInt(args(0))), CType(args,IEnumerable(Of Object)))
                End If
            End Sub
            
            Private Shared Sub _ShowMain_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Global.LightSwitchApplication.Application.DetailsClass, Microsoft.LightSwitch.Details.Framework.ApplicationMethod(Of Global.LightSwitchApplication.Application, Global.LightSwitchApplication.Application.DetailsClass).Data), ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ShowMainMethod, sf)
            End Sub
            
            Private Shared Function _ShowMain_CanInvoke(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object), ByVal ex As System.Exception) As System.Exception
                ' Returns Nothing for every input, like the other two CanInvoke callbacks.
                Return If(True, Nothing, ex)
            End Function
            
            Private Shared Sub _ShowMain_InvokeMethod(ByVal d As Global.LightSwitchApplication.Application.DetailsClass, ByVal args As System.Collections.ObjectModel.ReadOnlyCollection(Of Object))
                Dim argsEditsExist = False
                If Not argsEditsExist Then
                    ' Uses the same fixed guard and deferred factory. Main.CreateInstance takes no
                    ' arguments, so args is forwarded to ShowScreen without being read.
                    d.ShowScreen("LightSwitchApplication:Main", Function() Main.CreateInstance(), CType(args,IEnumerable(Of Object)))
                End If
            End Sub
        End Class
    End Class
End Class

''' <summary>
''' The Export attribute makes this class discoverable through MEF as an IModuleDefinitionLoader.
''' ModuleDefinitionLoaderAttribute names the module LightSwitchApplication, the same prefix used in
''' the ShowScreen names above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
 Microsoft.LightSwitch.Model.ModuleDefinitionLoaderAttribute("LightSwitchApplication"),  _
 System.ComponentModel.Composition.ExportAttribute(GetType(Microsoft.LightSwitch.Model.IModuleDefinitionLoader)),  _
 System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Public Class ClientModuleLoader
    Implements Microsoft.LightSwitch.Model.IModuleDefinitionLoader
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Function GetModelResourceManager() As System.Resources.ResourceManager Implements Microsoft.LightSwitch.Model.IModuleDefinitionLoader.GetModelResourceManager
        ' Returns Nothing, so this loader offers no resource manager for the model.
        Return Nothing
    End Function
    
    Public Function LoadModelFragments() As System.Collections.Generic.IEnumerable(Of System.IO.Stream) Implements Microsoft.LightSwitch.Model.IModuleDefinitionLoader.LoadModelFragments
        ' Scans only the assembly that contains this class.
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim modelStreams As System.Collections.Generic.List(Of System.IO.Stream) = New System.Collections.Generic.List(Of System.IO.Stream)
        Dim name As String
        For Each name In asm.GetManifestResourceNames
            ' Matching is by suffix and ignores case, so a resource named App.Model.LSML is
            ' included while App.lsml.bak is not.
            If name.EndsWith(".lsml", System.StringComparison.OrdinalIgnoreCase) Then
                ' Each matching stream is opened here and handed to the caller, which then owns it
                ' and must close it. If no resource matches, an empty list is returned.
                modelStreams.Add(asm.GetManifestResourceStream(name))
            End If
        Next
        Return modelStreams
    End Function
End Class
