Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

''' <summary>
''' A catalogue entry. Every value lives in DetailsClass storage, not in fields of Labor.
''' NotInheritable, so behaviour is added only through the hooks in DetailsClass.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Labor
    Inherits EntityObject(Of Labor, Labor.DetailsClass)

#Region "Framework-Maintained Members"

    ''' <summary>
    ''' New Labor() is for code that builds an entity by hand. It forwards to the set-taking
    ''' constructor, so the details initialisation there also runs on this path instead of being
    ''' written twice.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' Builds a Labor that belongs to no entity set. DataWorkspace and anything else that
        ' walks through the set needs a set to be present.
        MyClass.New(Nothing)
    End Sub

    ''' <summary>
    ''' Both constructors end in this one, so EntityDetails.Initialize runs once for each Labor,
    ''' however it is made. __Labor_CreateNew in DetailsClass also calls this overload, passing the
    ''' set the framework asks it to fill.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal entitySet As EntitySet(Of Labor))
        ' entitySet reaches the base unchanged. From the parameterless constructor it is Nothing;
        ' from __Labor_CreateNew it is the set given to that hook.
        MyBase.New(entitySet)
        ' Runs after MyBase.New has taken entitySet, since VB requires the base call first.
        ' All property reads and writes go through the details set up here, so this must run
        ' before any of them.
        EntityDetails(Of Labor, DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Its type argument is this application's DataWorkspace, so code inside Labor that reads it
    ''' gets the workspace type without a cast. It is Private and ReadOnly, so nothing outside Labor
    ''' can read it or replace the application through it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Application() As Global.Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the current application, not one tied to this entity's own workspace.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Private, so only members of Labor can read it. Application reads one shared current object,
    ''' but this result depends on which set holds this particular Labor, so two Labor objects in
    ''' different sets can give different workspaces.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from the entity to its set, the set's data service, and that service's
            ' workspace, with no check for Nothing on the way. Use it only on an entity that
            ' belongs to a set. CType throws if the workspace is not a
            ' LightSwitchApplication.DataWorkspace.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Integer is a value type, so Id never returns Nothing. An entity whose Id was never written
    ''' and one whose Id is 0 look the same through this property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Id() As Integer
        Get
            ' Reads through the details storage keyed by the shared Id entry. Every public
            ' property of Labor follows this same path.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The entry passed in, PropertySetProperties.Id, carries the hooks that move the value
            ' onto the implementation object. Passing another property's entry here would write
            ' value into that property's storage instead of Id's.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Hidden from ordinary editor lists, not from code. Returns a Byte array, a reference
    ''' type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' Byte() is a reference type, so this can return Nothing. Check for Nothing before
            ' reading Length or any element.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' The array reference goes to SetValue as given. Nothing in this class checks its
            ' length or contents before _RowVersion_SetImplementationValue stores it.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' String, so both Nothing and "" are possible values. No hook in PropertySetProperties turns
    ''' one into the other, so code that reads this property must handle both.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Erfassungscode() As String
        Get
            ' The getter and the setter must use the same entry,
            ' PropertySetProperties.Erfassungscode. If they differed, a value written through this
            ' property would be read back from a different column.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set(ByVal value As String)
            ' Setting Erfassungscode to " A1 " stores " A1 " with its spaces. Neither this setter
            ' nor _Erfassungscode_SetImplementationValue trims, upper-cases or checks the text.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Laborcode() As String
        Get
            ' Same path as Erfassungscode, but through its own entry. Writing Laborcode leaves
            ' Erfassungscode untouched, because each entry points to its own slot and its own
            ' implementation property.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Laborcode)
        End Get
        Set(ByVal value As String)
            ' Writes through the Laborcode entry only. A Laborcode equal to another row's value is
            ' not rejected here, since _Laborcode_Validate adds no rule.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Laborcode, value)
        End Set
    End Property

    ''' <summary>
    ''' Leistung_D, Leistung_F, Leistung_I and Leistung_E are four separate String columns with
    ''' identical code paths. Setting Leistung_D to "A" and then reading Leistung_F returns whatever
    ''' Leistung_F held before, because each uses its own entry, slot and hooks.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_D() As String
        Get
            ' Reads only through the Leistung_D entry. The key here must match the setter's key
            ' below, or reads and writes would reach different columns.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes only the Leistung_F entry. The four Leistung_ properties share no storage
    ''' with one another.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_F() As String
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property

    ''' <summary>
    ''' Same path as Leistung_D. When editing any of these four blocks, the suffix must change in
    ''' three places together (the property name, the getter key and the setter key), or the getter
    ''' and setter would point at different columns.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_I() As String
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property

    ''' <summary>
    ''' The last of the four Leistung_ columns. Its getter and setter both go through
    ''' PropertySetProperties.Leistung_E.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_E() As String
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property

    ''' <summary>
    ''' A String column with no rule on format or length in this class. Any text, "" or Nothing
    ''' reaches the implementation object unchanged through _Tp_Position_SetImplementationValue.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tp_Position() As String
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Tp_Position)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Tp_Position, value)
        End Set
    End Property

    ''' <summary>
    ''' A Decimal value type, so it never holds Nothing; an unset percentage and 0 cannot be
    ''' told apart here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tp_Fr_Proz() As Decimal
        Get
            ' Decimal holds base-ten values exactly: writing 12.5 and reading it back gives 12.5,
            ' and nothing in this class rounds or scales it. There is no range check either, so
            ' 150 or -5 pass through the hooks as written.
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Tp_Fr_Proz)
        End Get
        Set(ByVal value As Decimal)
            ' The value goes through the Tp_Fr_Proz entry to _Tp_Fr_Proz_SetImplementationValue,
            ' which stores it without change.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Tp_Fr_Proz, value)
        End Set
    End Property

    ''' <summary>
    ''' A link to another entity rather than a stored value. On read, the reference entry's hooks
    ''' turn the raw link held by IImplementation into a typed MWST. On write, they store it back
    ''' through a lambda; see _MWST_GetImplementationValue and _MWST_SetImplementationValue.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property MWST() As LightSwitchApplication.MWST
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of LightSwitchApplication.MWST)(Me, DetailsClass.PropertySetProperties.MWST)
        End Get
        Set(ByVal value As LightSwitchApplication.MWST)
            ' Passing Nothing is not rejected anywhere in this class, because _MWST_Validate adds
            ' no rule. Whether an empty link is allowed is not decided by any hook here.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of LightSwitchApplication.MWST)(Me, DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property

    ''' <summary>
    ''' Works like MWST, but through its own reference entry. The two links are independent, so
    ''' setting Subtotal leaves MWST as it was.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Subtotal() As LightSwitchApplication.Subtotal
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of LightSwitchApplication.Subtotal)(Me, DetailsClass.PropertySetProperties.Subtotal)
        End Get
        Set(ByVal value As LightSwitchApplication.Subtotal)
            ' The value reaches _Subtotal_SetImplementationValue through the Subtotal entry. As
            ' with MWST, no hook here rejects Nothing.
            EntityDetails(Of Labor, DetailsClass).SetValue(Of LightSwitchApplication.Subtotal)(Me, DetailsClass.PropertySetProperties.Subtotal, value)
        End Set
    End Property

    ''' <summary>
    ''' Has no setter. Items are added or removed through the returned collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property LaborChildSetItem() As EntityCollection(Of LightSwitchApplication.LaborChildSetItem)
        Get
            Return EntityDetails(Of Labor, DetailsClass).GetValue(Of LightSwitchApplication.LaborChildSetItem)(Me, DetailsClass.PropertySetProperties.LaborChildSetItem)
        End Get
    End Property

    ''' <summary>
    ''' The same child relation as LaborChildSetItem, returned as a query that can be composed
    ''' further instead of as a collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property LaborChildSetItemQuery() As IDataServiceQueryable(Of LightSwitchApplication.LaborChildSetItem)
        Get
            ' Built from the same PropertySetProperties.LaborChildSetItem entry as the
            ' LaborChildSetItem property, so both read the same relation. Each read of this
            ' property calls GetQuery again, and the caller composes further on the result it
            ' receives.
            Return EntityDetails(Of Labor, DetailsClass).GetQuery(Of LightSwitchApplication.LaborChildSetItem)(Me, DetailsClass.PropertySetProperties.LaborChildSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Holds this entity's storage slots and the shared property table. EditorBrowsable Never
    ''' keeps it out of editor lists; it is still public.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Labor, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, EntityCommandSet(Of Labor, DetailsClass), EntityMethodSet(Of Labor, DetailsClass))

#Region "Entry"

        ''' <summary>
        ''' Bundles the three entity-level hooks below. It is built once, when DetailsClass is
        ''' first initialised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __LaborEntry As New EntityDetails(Of Labor, DetailsClass).Entry( _
            AddressOf __Labor_CreateNew, AddressOf __Labor_Created, AddressOf __Labor_AllowSaveWithErrors)

        ''' <summary>
        ''' Reading PropertySetProperties.Id forces the shared fields of PropertySetProperties
        ''' to be built before DetailsClass is first used. The local is never read; the access
        ''' is the whole point. Without it, the property entries would be built on first access
        ''' instead.
        ''' </summary>
        Shared Sub New()
            ' The local is typed with Integer to match the Id entry exactly. If Id's type changes,
            ' this line must change too.
            Dim initializeEntry As EntityStorageProperty(Of Labor, DetailsClass, Integer).Entry = PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Passes es to the constructor, so the new Labor belongs to that set from the start
        ''' rather than being attached afterwards.
        ''' </summary>
        Private Shared Function __Labor_CreateNew( _
            ByVal es As EntitySet(Of Labor)) As Labor
            ' es goes to the public constructor, so a Labor made through this hook also runs
            ' EntityDetails.Initialize, just like one made with New.
            Return New Labor(es)
        End Function

        ''' <summary>
        ''' The body is empty, so no extra setup runs after a Labor is created.
        ''' </summary>
        Private Shared Sub __Labor_Created(ByVal e As Labor)
        End Sub

        ''' <summary>
        ''' Registered third in __LaborEntry, after __Labor_CreateNew and __Labor_Created, matching
        ''' the parameter order of the Entry constructor.
        ''' </summary>
        Private Shared Function __Labor_AllowSaveWithErrors( _
            ByVal e As Labor) As Boolean
            ' The same answer for every Labor, whatever e holds: save is not allowed while
            ' errors are present. A named constant is used in place of a literal.
            Const AllowSaveWithErrors As Boolean = False
            Return AllowSaveWithErrors
        End Function

#End Region

        ''' <summary>
        ''' One slot per property, owned by this DetailsClass instance. Each slot is reached
        ''' only through its matching _Stub method in PropertySetProperties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of Labor, DetailsClass, Integer).Data

        ''' <summary>
        ''' Slot for RowVersion. Its Byte() type must match the RowVersion entry, _RowVersion_Stub
        ''' and IImplementation.RowVersion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of Labor, DetailsClass, Byte()).Data

        ''' <summary>
        ''' Slot for Erfassungscode. Only _Erfassungscode_Stub hands it out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        ''' <summary>
        ''' Slot for Laborcode. Only _Laborcode_Stub hands it out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Laborcode As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        ''' <summary>
        ''' The four Leistung_ slots start here. Each is paired with the stub of the same name and
        ''' with no other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_D As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_F As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_I As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_E As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        ''' <summary>
        ''' Slot for Tp_Position. Only _Tp_Position_Stub hands it out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Position As EntityStorageProperty(Of Labor, DetailsClass, String).Data

        ''' <summary>
        ''' A Decimal slot. Its type must match the Decimal in the Tp_Fr_Proz entry and in
        ''' IImplementation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Fr_Proz As EntityStorageProperty(Of Labor, DetailsClass, Decimal).Data

        ''' <summary>
        ''' A reference slot rather than a storage slot. Besides _MWST_Stub, it is passed to
        ''' GetImplementationValue, SetImplementationValue and RefreshNavigationProperty, each time
        ''' together with the MWST entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWST As EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST).Data

        ''' <summary>
        ''' Reference slot for Subtotal. The Subtotal hooks use it in the same four places that the
        ''' MWST hooks use _MWST.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Subtotal As EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal).Data

        ''' <summary>
        ''' The child collection's slot. Unlike the storage and reference slots, it has no
        ''' setter hook.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChildSetItem As EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem).Data

        ''' <summary>
        ''' Takes no arguments and does nothing, so every slot starts at its type's default. The
        ''' slots are reached later only through the stubs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base member only to give a more specific return type; the object
        ''' returned is the base one.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Labor, Labor.DetailsClass)
            Get
                ' The base class is declared with EntityCommandSet(Of Labor, DetailsClass) as its
                ' command-set type argument. MyBase.Commands therefore already has the type
                ' returned here, and no cast is needed.
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Works like Commands: Shadows narrows the declared type to EntityMethodSet(Of Labor,
        ''' DetailsClass), which is the base's method-set type argument.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Labor, Labor.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the typed PropertySet, so callers get named accessors instead of looking
        ''' entries up by key.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Global.LightSwitchApplication.Labor.DetailsClass.PropertySet
            Get
                ' PropertySet is the base's property-set type argument, so MyBase.Properties
                ' returns this type directly without conversion.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed accessors over the property entries, each found by its shared key from
        ''' PropertySetProperties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of Labor, DetailsClass)

            ''' <summary>
            ''' Empty. The entries it reads are shared members of PropertySetProperties, not fields
            ''' of PropertySet.
            ''' </summary>
            Public Sub New()
            End Sub

            Public ReadOnly Property Id() As EntityStorageProperty(Of Labor, DetailsClass, Integer)
                Get
                    ' TryCast gives Nothing rather than throwing if the item under this key is
                    ' not an Integer storage property. A wrong type in the entry table shows
                    ' up later as a Nothing reference, not here. The same holds for every
                    ' accessor in this class.
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of Labor, DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' The key and the TryCast type must both belong to RowVersion. The Byte() type
            ''' argument must match the entry exactly, or the cast gives Nothing.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of Labor, DetailsClass, Byte())
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of Labor, DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for Erfassungscode, not the string. The string itself
            ''' comes from Labor.Erfassungscode.
            ''' </summary>
            Public ReadOnly Property Erfassungscode() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Erfassungscode), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Same pattern for Laborcode: the key and the cast type must agree.
            ''' </summary>
            Public ReadOnly Property Laborcode() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Laborcode), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The four Leistung_ accessors start here. Each is keyed by its own entry, and all
            ''' four cast to the String storage type.
            ''' </summary>
            Public ReadOnly Property Leistung_D() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Leistung_D), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_F() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Leistung_F), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_I() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Leistung_I), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_E() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Leistung_E), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Keyed by the Tp_Position entry and cast to the String storage type.
            ''' </summary>
            Public ReadOnly Property Tp_Position() As EntityStorageProperty(Of Labor, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Tp_Position), EntityStorageProperty(Of Labor, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The cast uses Decimal. If the entry were declared with another numeric type, this
            ''' would still compile, but the accessor would return Nothing.
            ''' </summary>
            Public ReadOnly Property Tp_Fr_Proz() As EntityStorageProperty(Of Labor, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Tp_Fr_Proz), EntityStorageProperty(Of Labor, DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' The cast is to EntityReferenceProperty, not EntityStorageProperty, because MWST is
            ''' declared as a reference entry. Using the storage type here would give Nothing.
            ''' </summary>
            Public ReadOnly Property MWST() As EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.MWST), EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST))
                End Get
            End Property

            ''' <summary>
            ''' Reference-property accessor for Subtotal, cast the same way as MWST.
            ''' </summary>
            Public ReadOnly Property Subtotal() As EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Subtotal), EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal))
                End Get
            End Property

            ''' <summary>
            ''' Casts to EntityCollectionProperty, the kind used for the LaborChildSetItem entry.
            ''' The child type argument must match the entry's, or the result is Nothing.
            ''' </summary>
            Public ReadOnly Property LaborChildSetItem() As EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem)
                Get
                    Return TryCast(Me.GetItem(Global.LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.LaborChildSetItem), EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem))
                End Get
            End Property
        End Class

        ''' <summary>
        ''' One shared Entry per property, built once for all Labor instances. Friend keeps the
        ''' table inside this assembly. The name string is the only place the property name
        ''' appears as text, so a rename of the property does not change it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Storage entries take six hooks in this order: stub, read-only check, validate,
            ''' get, set, value changed. The hooks are matched by position, so swapping two of
            ''' the same signature would not fail to compile.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As New EntityStorageProperty(Of Labor, DetailsClass, Integer).Entry( _
                "Id", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Integer).Data)( _
                    AddressOf _Id_Stub), _
                AddressOf _Id_ComputeIsReadOnly, _
                AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' The Byte() type argument appears here, in the DetailsStub type and in
            ''' _RowVersion_Stub's parameter. All of them must agree for the AddressOf arguments to
            ''' compile.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As New EntityStorageProperty(Of Labor, DetailsClass, Byte()).Entry( _
                "RowVersion", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Byte()).Data)( _
                    AddressOf _RowVersion_Stub), _
                AddressOf _RowVersion_ComputeIsReadOnly, _
                AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Each AddressOf here names an _Erfassungscode_ hook. Five columns share the same
            ''' String hook signatures, so the compiler would accept another column's hook in any
            ''' position and quietly move data between the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Erfassungscode", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Erfassungscode_Stub), _
                AddressOf _Erfassungscode_ComputeIsReadOnly, _
                AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)

            ''' <summary>
            ''' Entry for Laborcode. It is built once, when PropertySetProperties is first set up,
            ''' and every Labor shares it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Laborcode As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Laborcode", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Laborcode_Stub), _
                AddressOf _Laborcode_ComputeIsReadOnly, _
                AddressOf _Laborcode_Validate, AddressOf _Laborcode_GetImplementationValue, AddressOf _Laborcode_SetImplementationValue, AddressOf _Laborcode_OnValueChanged)

            ''' <summary>
            ''' The four Leistung_ entries start here. They share type and shape; only the name
            ''' string and the hook prefix differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Leistung_D", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Leistung_D_Stub), _
                AddressOf _Leistung_D_ComputeIsReadOnly, _
                AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)

            ''' <summary>
            ''' Entry for Leistung_F, with the same six-hook layout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Leistung_F", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Leistung_F_Stub), _
                AddressOf _Leistung_F_ComputeIsReadOnly, _
                AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)

            ''' <summary>
            ''' Entry for Leistung_I, with the same six-hook layout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Leistung_I", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Leistung_I_Stub), _
                AddressOf _Leistung_I_ComputeIsReadOnly, _
                AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)

            ''' <summary>
            ''' Entry for Leistung_E, the last of the four.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Leistung_E", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Leistung_E_Stub), _
                AddressOf _Leistung_E_ComputeIsReadOnly, _
                AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)

            ''' <summary>
            ''' Entry for Tp_Position, a String storage entry like the ones above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Position As New EntityStorageProperty(Of Labor, DetailsClass, String).Entry( _
                "Tp_Position", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data)( _
                    AddressOf _Tp_Position_Stub), _
                AddressOf _Tp_Position_ComputeIsReadOnly, _
                AddressOf _Tp_Position_Validate, AddressOf _Tp_Position_GetImplementationValue, AddressOf _Tp_Position_SetImplementationValue, AddressOf _Tp_Position_OnValueChanged)

            ''' <summary>
            ''' The only Decimal storage entry. Its type argument must match the Decimal in the
            ''' stub, in each hook signature and in IImplementation.Tp_Fr_Proz.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Fr_Proz As New EntityStorageProperty(Of Labor, DetailsClass, Decimal).Entry( _
                "Tp_Fr_Proz", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Decimal).Data)( _
                    AddressOf _Tp_Fr_Proz_Stub), _
                AddressOf _Tp_Fr_Proz_ComputeIsReadOnly, _
                AddressOf _Tp_Fr_Proz_Validate, AddressOf _Tp_Fr_Proz_GetImplementationValue, AddressOf _Tp_Fr_Proz_SetImplementationValue, AddressOf _Tp_Fr_Proz_OnValueChanged)

            ''' <summary>
            ''' Reference entries take eight hooks: the storage six, plus the raw core getter in
            ''' third place and Refresh before OnValueChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWST As New EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST).Entry( _
                "MWST", _
                New DetailsStub(Of DetailsClass, EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST).Data)( _
                    AddressOf _MWST_Stub), _
                AddressOf _MWST_ComputeIsReadOnly, _
                AddressOf _MWST_Validate, AddressOf _MWST_GetCoreImplementationValue, AddressOf _MWST_GetImplementationValue, AddressOf _MWST_SetImplementationValue, AddressOf _MWST_Refresh, AddressOf _MWST_OnValueChanged)

            ''' <summary>
            ''' Same eight-hook layout as MWST, with each hook taken from the _Subtotal_ group in
            ''' the same positions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Subtotal As New EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal).Entry( _
                "Subtotal", _
                New DetailsStub(Of DetailsClass, EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal).Data)( _
                    AddressOf _Subtotal_Stub), _
                AddressOf _Subtotal_ComputeIsReadOnly, _
                AddressOf _Subtotal_Validate, AddressOf _Subtotal_GetCoreImplementationValue, AddressOf _Subtotal_GetImplementationValue, AddressOf _Subtotal_SetImplementationValue, AddressOf _Subtotal_Refresh, AddressOf _Subtotal_OnValueChanged)

            ''' <summary>
            ''' The collection entry takes only the stub and two readers. There is no setter or
            ''' validate hook, which matches the ReadOnly LaborChildSetItem property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LaborChildSetItem As New EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem).Entry( _
                "LaborChildSetItem", _
                New DetailsStub(Of DetailsClass, EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem).Data)( _
                    AddressOf _LaborChildSetItem_Stub), _
                AddressOf _LaborChildSetItem_GetReferencedEntities, AddressOf _LaborChildSetItem_GetEntityCollection)

            ''' <summary>
            ''' Every other member of this class is Shared, and this instance constructor does
            ''' nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New()
            End Sub

            ''' <summary>
            ''' The only link between the shared Id entry and this instance's _Id slot. Each
            ''' stub must pass its own field; passing another property's slot would mix up two
            ''' columns of storage.
            ''' </summary>
            Private Shared Sub _Id_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Integer).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                ' The stub only chooses the slot: callback, details and sf pass through unchanged,
                ' with details._Id placed between them.
                callback(details, details._Id, sf)
            End Sub

            ''' <summary>
            ''' Always False, whatever the entity's state, so this property is never reported
            ''' read-only. Every _ComputeIsReadOnly below returns the same constant.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' No property-level rule is added here. Nothing, an empty string, a duplicate
            ''' code, and any Decimal including negatives all pass this method. The other
            ''' _Validate methods below are empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads straight from the implementation object; no conversion or check on the
            ''' way.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As Integer
                ' If details.ImplementationEntity is Nothing, this read raises
                ' NullReferenceException. The same holds for every hook below that reads or writes
                ' ImplementationEntity.
                Return details.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes straight to the implementation object. No validation runs in this hook.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As Integer)
                ' _Id_ComputeIsReadOnly returns False, so nothing in this class stops Id from
                ' being overwritten after it has been set.
                details.ImplementationEntity.Id = value
            End Sub

            ''' <summary>
            ''' Empty, so a change to Id has no side effect on other properties. The other
            ''' _OnValueChanged methods are empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for RowVersion. It must pass details._RowVersion, the slot whose type matches
            ''' the Byte() callback.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Byte()).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False like every ComputeIsReadOnly here, so these hooks never report
            ''' RowVersion as read-only.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' Empty. results is never written to, so no length or content rule for RowVersion
            ''' comes from here.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RowVersion_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As Byte()
                ' Returns the implementation's array reference as it is; Nothing comes back as
                ' Nothing.
                Return details.ImplementationEntity.RowVersion
            End Function

            Private Shared Sub _RowVersion_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As Byte())
                ' Stores the array reference it is given, including Nothing.
                details.ImplementationEntity.RowVersion = value
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Erfassungscode. It passes details._Erfassungscode, the matching String
            ''' slot.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Erfassungscode, sf)
            End Sub

            ''' <summary>
            ''' Returns the same False constant as the other ComputeIsReadOnly hooks; the entity
            ''' argument is not read.
            ''' </summary>
            Private Shared Function _Erfassungscode_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so this hook never adds a validation message for
            ''' Erfassungscode.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Erfassungscode_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' If the implementation holds "", this returns ""; if it holds Nothing, this
                ' returns Nothing. No trimming or conversion happens.
                Return details.ImplementationEntity.Erfassungscode
            End Function

            Private Shared Sub _Erfassungscode_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Stores value exactly as given, so " X " keeps its spaces.
                details.ImplementationEntity.Erfassungscode = value
            End Sub

            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Laborcode. It passes details._Laborcode.
            ''' </summary>
            Private Shared Sub _Laborcode_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Laborcode, sf)
            End Sub

            Private Shared Function _Laborcode_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so no message for Laborcode comes from this hook.
            ''' </summary>
            Private Shared Sub _Laborcode_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Laborcode_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Returns the implementation's Laborcode unchanged.
                Return details.ImplementationEntity.Laborcode
            End Function

            Private Shared Sub _Laborcode_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Stores value unchanged, whether it is Nothing, "" or text.
                details.ImplementationEntity.Laborcode = value
            End Sub

            Private Shared Sub _Laborcode_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Leistung_D. It passes details._Leistung_D.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Leistung_D, sf)
            End Sub

            Private Shared Function _Leistung_D_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so no message for Leistung_D comes from here.
            ''' </summary>
            Private Shared Sub _Leistung_D_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Leistung_D_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Reads only Leistung_D. The other Leistung_ hooks each read their own
                ' implementation property.
                Return details.ImplementationEntity.Leistung_D
            End Function

            Private Shared Sub _Leistung_D_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Writes only Leistung_D on the implementation object.
                details.ImplementationEntity.Leistung_D = value
            End Sub

            Private Shared Sub _Leistung_D_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Leistung_F. It passes details._Leistung_F.
            ''' </summary>
            Private Shared Sub _Leistung_F_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Leistung_F, sf)
            End Sub

            Private Shared Function _Leistung_F_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            Private Shared Sub _Leistung_F_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Leistung_F_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Reads Leistung_F from the implementation object unchanged.
                Return details.ImplementationEntity.Leistung_F
            End Function

            Private Shared Sub _Leistung_F_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Writes Leistung_F unchanged.
                details.ImplementationEntity.Leistung_F = value
            End Sub

            Private Shared Sub _Leistung_F_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Leistung_I. It passes details._Leistung_I.
            ''' </summary>
            Private Shared Sub _Leistung_I_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Leistung_I, sf)
            End Sub

            Private Shared Function _Leistung_I_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            Private Shared Sub _Leistung_I_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Leistung_I_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Reads Leistung_I from the implementation object unchanged.
                Return details.ImplementationEntity.Leistung_I
            End Function

            Private Shared Sub _Leistung_I_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Writes Leistung_I unchanged.
                details.ImplementationEntity.Leistung_I = value
            End Sub

            Private Shared Sub _Leistung_I_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Leistung_E. It passes details._Leistung_E.
            ''' </summary>
            Private Shared Sub _Leistung_E_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Leistung_E, sf)
            End Sub

            Private Shared Function _Leistung_E_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            Private Shared Sub _Leistung_E_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Leistung_E_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Reads Leistung_E from the implementation object unchanged.
                Return details.ImplementationEntity.Leistung_E
            End Function

            Private Shared Sub _Leistung_E_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Writes Leistung_E unchanged.
                details.ImplementationEntity.Leistung_E = value
            End Sub

            Private Shared Sub _Leistung_E_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Tp_Position. It passes details._Tp_Position.
            ''' </summary>
            Private Shared Sub _Tp_Position_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, String).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Tp_Position, sf)
            End Sub

            Private Shared Function _Tp_Position_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so any text for Tp_Position passes this hook.
            ''' </summary>
            Private Shared Sub _Tp_Position_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Tp_Position_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As String
                ' Returns the implementation's Tp_Position unchanged.
                Return details.ImplementationEntity.Tp_Position
            End Function

            Private Shared Sub _Tp_Position_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As String)
                ' Stores Tp_Position unchanged.
                details.ImplementationEntity.Tp_Position = value
            End Sub

            Private Shared Sub _Tp_Position_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Tp_Fr_Proz. The callback type carries Decimal to match the slot it
            ''' receives.
            ''' </summary>
            Private Shared Sub _Tp_Fr_Proz_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor, DetailsClass, Decimal).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Tp_Fr_Proz, sf)
            End Sub

            Private Shared Function _Tp_Fr_Proz_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so a Tp_Fr_Proz of -5 or 1000 raises no message from
            ''' this hook.
            ''' </summary>
            Private Shared Sub _Tp_Fr_Proz_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Tp_Fr_Proz_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As Decimal
                ' Returns the Decimal as stored: 7.25 comes back as 7.25.
                Return details.ImplementationEntity.Tp_Fr_Proz
            End Function

            Private Shared Sub _Tp_Fr_Proz_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As Decimal)
                ' Stores the Decimal unchanged; nothing here clamps it to a range.
                details.ImplementationEntity.Tp_Fr_Proz = value
            End Sub

            Private Shared Sub _Tp_Fr_Proz_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for MWST. It passes the reference slot details._MWST.
            ''' </summary>
            Private Shared Sub _MWST_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.MWST).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._MWST, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so this hook never reports the MWST link as read-only.
            ''' </summary>
            Private Shared Function _MWST_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so an empty MWST link raises no message from this hook.
            ''' </summary>
            Private Shared Sub _MWST_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw linked object as IImplementation exposes it, untyped. The typed
            ''' MWST that callers see comes from _MWST_GetImplementationValue, not from here.
            ''' </summary>
            Private Shared Function _MWST_GetCoreImplementationValue( _
                ByVal details As DetailsClass) _
                As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns whatever the implementation holds for MWST, including Nothing, with no
                ' wrapping.
                Return details.ImplementationEntity.MWST
            End Function

            ''' <summary>
            ''' Turns the raw link into a typed MWST using the _MWST slot of this instance. The
            ''' entry and the slot passed in must both belong to MWST, or the link is read
            ''' through the wrong property.
            ''' </summary>
            Private Shared Function _MWST_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As LightSwitchApplication.MWST
                ' The two type arguments are the linked entity and its DetailsClass, the same
                ' pairing Labor uses for itself in EntityDetails(Of Labor, DetailsClass).
                Return details.GetImplementationValue(Of LightSwitchApplication.MWST, LightSwitchApplication.MWST.DetailsClass)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.MWST, details._MWST)
            End Function

            ''' <summary>
            ''' Receives the typed MWST. The link is stored through the entry and slot passed below,
            ''' so both must stay MWST's.
            ''' </summary>
            Private Shared Sub _MWST_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As LightSwitchApplication.MWST)
                ' The lambda is the only place that writes the link onto the implementation
                ' object. The framework supplies i and ev, so the write happens when the
                ' framework calls it, not when this line runs.
                details.SetImplementationValue(Of LightSwitchApplication.MWST, LightSwitchApplication.MWST.DetailsClass)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.MWST, _
                    details._MWST, _
                    Sub(i, ev) i.MWST = ev, value)
            End Sub

            ''' <summary>
            ''' Re-reads the MWST link into the _MWST slot. Like the other hooks, it uses the
            ''' shared entry together with this instance's slot.
            ''' </summary>
            Private Shared Sub _MWST_Refresh( _
                ByVal details As DetailsClass)
                ' Passes the same entry and slot pair as the MWST getter and setter, so all three
                ' hooks act on one slot.
                details.RefreshNavigationProperty(Of LightSwitchApplication.MWST)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.MWST, _
                    details._MWST)
            End Sub

            ''' <summary>
            ''' Empty, so a new MWST link triggers no change to Tp_Fr_Proz or any other column from
            ''' this class.
            ''' </summary>
            Private Shared Sub _MWST_OnValueChanged(ByVal entity As Labor)
            End Sub

            ''' <summary>
            ''' Stub for Subtotal. It passes the reference slot details._Subtotal.
            ''' </summary>
            Private Shared Sub _Subtotal_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Labor, DetailsClass, LightSwitchApplication.Subtotal).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                callback(details, details._Subtotal, sf)
            End Sub

            ''' <summary>
            ''' Returns False, like every other ComputeIsReadOnly in this class.
            ''' </summary>
            Private Shared Function _Subtotal_ComputeIsReadOnly( _
                ByVal entity As Labor) _
                As Boolean
                Const IsReadOnly As Boolean = False
                Return IsReadOnly
            End Function

            ''' <summary>
            ''' results is never written to, so an empty Subtotal link raises no message from this
            ''' hook.
            ''' </summary>
            Private Shared Sub _Subtotal_Validate( _
                ByVal entity As Labor, _
                ByVal results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Same as the MWST pair: the raw, untyped link, wrapped into a typed Subtotal by
            ''' the next function.
            ''' </summary>
            Private Shared Function _Subtotal_GetCoreImplementationValue( _
                ByVal details As DetailsClass) _
                As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the implementation's Subtotal link as it is, including Nothing.
                Return details.ImplementationEntity.Subtotal
            End Function

            Private Shared Function _Subtotal_GetImplementationValue( _
                ByVal details As DetailsClass) _
                As LightSwitchApplication.Subtotal
                ' Pairs the entity type with its DetailsClass, as the MWST getter does, but with
                ' the Subtotal entry and slot.
                Return details.GetImplementationValue(Of LightSwitchApplication.Subtotal, LightSwitchApplication.Subtotal.DetailsClass)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Subtotal, details._Subtotal)
            End Function

            Private Shared Sub _Subtotal_SetImplementationValue( _
                ByVal details As DetailsClass, _
                ByVal value As LightSwitchApplication.Subtotal)
                ' Mirrors the MWST setter; the lambda writes Subtotal on the implementation
                ' side.
                details.SetImplementationValue(Of LightSwitchApplication.Subtotal, LightSwitchApplication.Subtotal.DetailsClass)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Subtotal, _
                    details._Subtotal, _
                    Sub(i, ev) i.Subtotal = ev, value)
            End Sub

            Private Shared Sub _Subtotal_Refresh( _
                ByVal details As DetailsClass)
                ' Uses the Subtotal entry and the _Subtotal slot, the same pair as the Subtotal
                ' getter and setter.
                details.RefreshNavigationProperty(Of LightSwitchApplication.Subtotal)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.Subtotal, _
                    details._Subtotal)
            End Sub

            ''' <summary>
            ''' Empty, so changing Subtotal runs no extra code from this class.
            ''' </summary>
            Private Shared Sub _Subtotal_OnValueChanged(ByVal entity As Labor)
            End Sub

            Private Shared Sub _LaborChildSetItem_Stub( _
                ByVal callback As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Labor, DetailsClass, LightSwitchApplication.LaborChildSetItem).Data), _
                ByVal details As DetailsClass, _
                ByVal sf As Object)
                ' Stub for the child collection. It passes details._LaborChildSetItem.
                callback(details, details._LaborChildSetItem, sf)
            End Sub

            ''' <summary>
            ''' The typed view of the children, read through this instance's _LaborChildSetItem
            ''' slot.
            ''' </summary>
            Private Shared Function _LaborChildSetItem_GetReferencedEntities( _
                ByVal details As DetailsClass) _
                As Global.System.Collections.Generic.IEnumerable(Of LightSwitchApplication.LaborChildSetItem)
                ' The two type arguments name the child entity and its DetailsClass. The entry and
                ' the slot both belong to LaborChildSetItem.
                Return details.GetReferencedEntities(Of LightSwitchApplication.LaborChildSetItem, LightSwitchApplication.LaborChildSetItem.DetailsClass)( _
                    LightSwitchApplication.Labor.DetailsClass.PropertySetProperties.LaborChildSetItem, _
                    details._LaborChildSetItem)
            End Function

            ''' <summary>
            ''' The untyped view, taken straight from the implementation object. Its items are
            ''' not wrapped as LaborChildSetItem here.
            ''' </summary>
            Private Shared Function _LaborChildSetItem_GetEntityCollection( _
                ByVal details As DetailsClass) _
                As Global.System.Collections.IEnumerable
                ' Returns IImplementation.LaborChildSetItem as it is. The collection entry
                ' receives this hook as its third argument.
                Return details.ImplementationEntity.LaborChildSetItem
            End Function
        End Class

        ''' <summary>
        ''' The shape every backing object for Labor must have. Each member matches one entry in
        ''' PropertySetProperties; adding a property means adding it here, as an entry, as a
        ''' slot and as hooks.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Only _Id_GetImplementationValue and _Id_SetImplementationValue read or write it in
            ''' this class.
            ''' </summary>
            Property Id() As Integer
            ''' <summary>
            ''' Used only by the two RowVersion hooks, which pass Nothing through unchanged.
            ''' </summary>
            Property RowVersion() As Byte()
            ''' <summary>
            ''' The members from here through Tp_Position are Strings. Each is used only by the
            ''' getter and setter hooks of the same name.
            ''' </summary>
            Property Erfassungscode() As String
            Property Laborcode() As String
            Property Leistung_D() As String
            Property Leistung_F() As String
            Property Leistung_I() As String
            Property Leistung_E() As String
            Property Tp_Position() As String
            ''' <summary>
            ''' The only Decimal member. Its type must match the Tp_Fr_Proz entry, slot and hooks.
            ''' </summary>
            Property Tp_Fr_Proz() As Decimal
            ''' <summary>
            ''' Links are held as IEntityImplementation, not as MWST or Subtotal. Only
            ''' DetailsClass turns them into typed entities.
            ''' </summary>
            Property MWST() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            ''' <summary>
            ''' Read by _Subtotal_GetCoreImplementationValue and written only through the lambda in
            ''' _Subtotal_SetImplementationValue.
            ''' </summary>
            Property Subtotal() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            ''' <summary>
            ''' Read-only and untyped. Children are changed through the collection, not by
            ''' swapping the whole set.
            ''' </summary>
            ReadOnly Property LaborChildSetItem() As Global.System.Collections.IEnumerable
        End Interface
    End Class
#End Region

End Class
