' Patient is a sealed, partial entity type that keeps none of its data in fields of its own. Every
' property getter and setter passes the instance and a key from
' Patient.DetailsClass.PropertySetProperties to the Shared GetValue and SetValue helpers of
' EntityDetails(Of Patient, Patient.DetailsClass), and those helpers hold the values. Both
' constructors end in the one that hands an EntitySet to the EntityObject base and then calls
' EntityDetails.Initialize on the new instance. The private DataWorkspace property reaches its
' workspace through the entity's own set and data service, while Application reads the
' process-wide current application. Because the class is Partial, other declarations of Patient
' can add members that reuse these accessors, and because it is NotInheritable, no subclass can
' override them.
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)

    ''' <summary>
    ''' This constructor is for code that builds a Patient before it belongs to any set. It adds no
    ''' logic of its own and forwards to the single-parameter constructor below, so the base
    ''' construction and the Initialize call are never written twice.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' CType turns Nothing into an EntitySet(Of Patient), so Me.New binds to the constructor
        ' that takes a set. The entity then starts with no set attached.
        Me.New(CType(Nothing, Global.Microsoft.LightSwitch.Framework.EntitySet(Of Patient)))
    End Sub

    ''' <summary>
    ''' Both constructors arrive here. The entitySet argument may be Nothing, as it is when the
    ''' parameterless constructor calls this one, and this code passes it on without checking it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Patient))
        ' Visual Basic requires a call to MyBase.New to be the first statement of the constructor
        ' that makes it. The EntityObject base is therefore fully built, with whatever set was
        ' given, before the details initialization on the next line runs.
        MyBase.New(entitySet)
        ' Initialize receives the same object that every accessor below later passes to GetValue
        ' and SetValue. It is the last step of construction, so any Patient made through either
        ' constructor has already gone through it before outside code holds a reference to it.
        Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' This property exposes the running application typed as IApplication(Of DataWorkspace). It
    ''' has no backing field and reads the Shared Current member on each call, so every Patient gets
    ''' the same answer, whatever set or workspace the entity belongs to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Global.Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            ' No null check happens here. Whatever Application.Current returns at the moment of
            ' the call, including Nothing, goes straight to the caller.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Unlike Application, this property resolves its result through the entity's own details
    ''' chain, so Patients attached to different workspaces can return different objects. It is
    ''' Private, so only code in Patient, including other partial declarations of it, can call it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property DataWorkspace() As Global.LightSwitchApplication.DataWorkspace
        Get
            ' DirectCast checks the type of Details.DataWorkspace at run time, and a workspace
            ' of another type throws InvalidCastException. The chain goes through
            ' Details.EntitySet, so it needs the entity to belong to a set. A Patient made with
            ' the parameterless constructor was given none.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

#Region "Attributes"

    ''' <summary>
    ''' DebuggerNonUserCodeAttribute, which this member shares with the others in this region, makes
    ''' a debugger running with Just My Code treat it as non-user code and step over it. Id is a
    ''' plain Integer, not a Nullable, so unlike Recall_Periode_in_Tagen it cannot report an absent
    ''' value to callers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The type argument Int32 matches the declared Integer type. Every getter and setter
            ' in this region pairs its key with its own declared type in the same way, so changing
            ' a property's type means changing the Of argument in both its getter and its setter.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Int32)(Me, Patient.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The setter makes no checks of its own. Zero, a negative number or Int32.MaxValue all
            ' go straight to SetValue, and any rule on the value is left to code outside this
            ' class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Int32)(Me, Patient.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' EditorBrowsableState.Advanced lets editors hide this member from completion lists under
    ''' their default settings. It remains Public and callable like every other property here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Global.System.Byte()
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Byte())(Me, Patient.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Global.System.Byte())
            ' An assigned Nothing reaches SetValue exactly like a non-empty array would. The
            ' setter does not tell the two apart.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Byte())(Me, Patient.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Pat_id is a second plain Integer alongside Id, stored under its own key. Nothing in this
    ''' class copies one into the other or keeps the two related, so they can hold different
    ''' numbers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Pat_id() As Integer
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Int32)(Me, Patient.DetailsClass.PropertySetProperties.Pat_id)
        End Get
        Set(ByVal value As Integer)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Int32)(Me, Patient.DetailsClass.PropertySetProperties.Pat_id, value)
        End Set
    End Property

    ''' <summary>
    ''' String properties like this one accept both Nothing and the empty string, and the setter
    ''' forwards either one unchanged. Code that reads them should handle both cases.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anrede() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Anrede)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Anrede, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Titel() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Titel)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Titel, value)
        End Set
    End Property

    ''' <summary>
    ''' Anrede, Titel and Briefanrede are three independent strings, and none of them is derived
    ''' from the others in this class. A caller that changes one must update the others itself if
    ''' they are meant to agree.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Briefanrede() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Briefanrede)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Briefanrede, value)
        End Set
    End Property

    ''' <summary>
    ''' Nachname and Vorname are separate keys. This class builds no combined form of them, so any
    ''' display that joins the two must be built by the caller.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Nachname() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Nachname)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Nachname, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Vorname() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Vorname)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Vorname, value)
        End Set
    End Property

    ''' <summary>
    ''' Adresse and Adresse1 have identical String accessors but distinct keys. The trailing 1 names
    ''' a separate stored value, not an index into Adresse.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Adresse() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Adresse)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Adresse, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Adresse1() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Adresse1)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Adresse1, value)
        End Set
    End Property

    ''' <summary>
    ''' Each telephone-style property is plain text, and neither the getter nor the setter parses,
    ''' trims or normalizes it, so spaces and separators reach SetValue exactly as supplied.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tel_Privat() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Tel_Privat)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Tel_Privat, value)
        End Set
    End Property

    ''' <summary>
    ''' This identifier contains a non-ASCII letter, which Visual Basic accepts. The property name
    ''' and its PropertySetProperties key both use it, so the source must be saved in an encoding
    ''' that keeps that letter, or all three references stop compiling.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tel_Geschäft() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Tel_Geschäft)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Tel_Geschäft, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Fax() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Fax)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Fax, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Handy() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Handy)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Handy, value)
        End Set
    End Property

    ''' <summary>
    ''' Email is stored like any other string, and neither accessor checks its format. An invalid
    ''' address is passed to SetValue as readily as a valid one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Email() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Email)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Email, value)
        End Set
    End Property

    ''' <summary>
    ''' Because this is Nullable(Of DateTime), a reader sees HasValue False when no value is stored.
    ''' The setter passes the whole DateTime, including any time-of-day part, without truncating it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Geb_Datum() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.DateTime))(Me, Patient.DetailsClass.PropertySetProperties.Geb_Datum)
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Nullable(Of Global.System.DateTime))(Me, Patient.DetailsClass.PropertySetProperties.Geb_Datum, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Beruf() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Beruf)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Beruf, value)
        End Set
    End Property

    ''' <summary>
    ''' This value is kept as a String, not a number, and this class does no numeric conversion on
    ''' it. Leading zeros and separators therefore reach SetValue exactly as the caller supplies
    ''' them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Soz_Vers_Nr() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Soz_Vers_Nr)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Soz_Vers_Nr, value)
        End Set
    End Property

    ''' <summary>
    ''' Diangnose1 through Diagnose4 are four fixed, independent String slots. Each property name is
    ''' spelled identically to its PropertySetProperties key, so renaming one means renaming the key
    ''' in both the getter and the setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Diangnose1() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diangnose1)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diangnose1, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Diagnose2() As String
        Get
            ' This getter works like every other one: it reads by key and has no fallback. A slot
            ' that was never set yields whatever GetValue returns for it, and the other slots are
            ' never consulted.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose2)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose2, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Diagnose3() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose3)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose3, value)
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class loops over the diagnosis slots. Adding a fifth slot therefore means
    ''' writing a new property with its own key, and existing code will not pick it up
    ''' automatically.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Diagnose4() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose4)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Diagnose4, value)
        End Set
    End Property

    ''' <summary>
    ''' A Nullable Boolean has three states. For example, assigning Nothing leaves Exitus.HasValue
    ''' False, which is distinct from assigning False, where HasValue is True and Value is False, so
    ''' code testing it should not treat a missing value as False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Exitus() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.Boolean))(Me, Patient.DetailsClass.PropertySetProperties.Exitus)
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Nullable(Of Global.System.Boolean))(Me, Patient.DetailsClass.PropertySetProperties.Exitus, value)
        End Set
    End Property

    ''' <summary>
    ''' This flag is another Nullable Boolean, and nothing in this class reads it. No getter here
    ''' consults it to choose between the e_ properties and the unprefixed ones, so any such choice
    ''' is made by code that calls these properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Eltern_Adresse_Verwenden() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.Boolean))(Me, Patient.DetailsClass.PropertySetProperties.Eltern_Adresse_Verwenden)
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Nullable(Of Global.System.Boolean))(Me, Patient.DetailsClass.PropertySetProperties.Eltern_Adresse_Verwenden, value)
        End Set
    End Property

    ''' <summary>
    ''' From here, the e_-prefixed properties repeat most of the contact fields above under keys of
    ''' their own. Setting one never touches its unprefixed counterpart, so assigning e_Vorname
    ''' leaves Vorname unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property e_Anrede() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Anrede)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Anrede, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property e_Titel() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Titel)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Titel, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Briefanrede() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Briefanrede)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Briefanrede, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Vorname() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Vorname)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Vorname, value)
        End Set
    End Property

    ''' <summary>
    ''' The counterpart names do not line up exactly. e_Name has no matching e_Nachname, and
    ''' e_Tel_Ges corresponds to Tel_Geschäft, so code that maps one group onto the other cannot
    ''' simply add or strip the prefix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Name() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Name)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Name, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Adresse() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Adresse)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Adresse, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property e_Adresse1() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Adresse1)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Adresse1, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Tel_Privat() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Tel_Privat)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Tel_Privat, value)
        End Set
    End Property

    ''' <summary>
    ''' Like its unprefixed counterpart, this is free text with no parsing. Its key name is the
    ''' shortened one shown here, so the getter and the setter must both use e_Tel_Ges.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Tel_Ges() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Tel_Ges)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Tel_Ges, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property e_Fax() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Fax)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Fax, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Handy() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Handy)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Handy, value)
        End Set
    End Property

    ''' <summary>
    ''' This is the last e_ property. No prefixed counterpart exists for the personal fields above,
    ''' such as Geb_Datum, Beruf, Soz_Vers_Nr or the diagnosis slots, so those have only a single
    ''' stored value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property e_Email() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Email)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.e_Email, value)
        End Set
    End Property

    ''' <summary>
    ''' The date is a Nullable DateTime, while Recall_Zeit is a String. To build a single point in
    ''' time, a caller has to combine the two itself, parsing Recall_Zeit, because nothing in this
    ''' class joins them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Recall_Datum() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.DateTime))(Me, Patient.DetailsClass.PropertySetProperties.Recall_Datum)
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Nullable(Of Global.System.DateTime))(Me, Patient.DetailsClass.PropertySetProperties.Recall_Datum, value)
        End Set
    End Property

    ''' <summary>
    ''' Because this is a String, no time format is enforced. Any text, including Nothing or an
    ''' empty string, is stored as given, and a caller that parses it must handle values it cannot
    ''' read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Recall_Zeit() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Recall_Zeit)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Recall_Zeit, value)
        End Set
    End Property

    ''' <summary>
    ''' Recall_Typ is free text with no list of allowed values in this class. Comparisons against it
    ''' depend on whatever spelling and case callers stored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Recall_Typ() As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Recall_Typ)
        End Get
        Set(ByVal value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.String)(Me, Patient.DetailsClass.PropertySetProperties.Recall_Typ, value)
        End Set
    End Property

    ''' <summary>
    ''' Nothing and 0 are different values for this Nullable(Of Int32). The setter forwards negative
    ''' numbers as readily as positive ones, and nothing here adds the number to Recall_Datum or
    ''' derives any date from it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Recall_Periode_in_Tagen() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.Int32))(Me, Patient.DetailsClass.PropertySetProperties.Recall_Periode_in_Tagen)
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' The setter passes the Nullable through whole, so assigning Nothing stores an absent
            ' value rather than 0. A later read then has HasValue False, not Value 0.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Global.System.Nullable(Of Global.System.Int32))(Me, Patient.DetailsClass.PropertySetProperties.Recall_Periode_in_Tagen, value)
        End Set
    End Property

#End Region

End Class
