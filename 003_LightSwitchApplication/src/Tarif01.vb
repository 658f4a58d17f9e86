''' <summary>
''' Sealed entity for one tariff row. All storage and framework hooks live in the nested
''' DetailsClass.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Tarif01
    Inherits Microsoft.LightSwitch.[Framework].Base.EntityObject(Of Tarif01, Tarif01.DetailsClass)

    ''' <summary>
    ''' Chains to the one-argument constructor, so both public ways of building a Tarif01 end in the
    ''' same base call and the same EntityDetails.Initialize(Me). Any setup added later only needs
    ''' to go in one place.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' Passes Nothing as the entity set, so an instance created this way reaches the base
        ' constructor without one. __Tarif01_CreateNew is the path that hands a set in.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' This is the only constructor that reaches EntityObject. The parameterless constructor and
    ''' __Tarif01_CreateNew both arrive here. New setup code that reads or writes Id, Tarifcode or
    ''' any other property must be placed below the Initialize line, never between it and the base
    ''' call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.[Framework].EntitySet(Of Tarif01))
        ' entitySet may be Nothing here when the call comes from the parameterless constructor. It
        ' is forwarded to EntityObject exactly as received, and no check happens in this class.
        MyBase.New(entitySet)
        ' Runs only after MyBase.New has completed, since VB requires the base call first.
        ' Every accessor below goes through EntityDetails with Me, so this initialization
        ' comes before any of them can be reached from the constructor.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Gives code inside Tarif01 a handle to the running application, typed over
    ''' LightSwitchApplication.DataWorkspace. The getter does no check of its own, so it depends
    ''' entirely on LightSwitchApplication.Application.Current being available when it is read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the application-wide current instance, not one tied to this entity's
            ' set, so every Tarif01 sees the same application object.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Walks entity, Details, EntitySet, Details, DataService, Details and then DataWorkspace. No
    ''' step checks for Nothing, so any link in that chain that is Nothing surfaces here as a
    ''' NullReferenceException rather than as a clearer error.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property DataWorkspace() As Global.LightSwitchApplication.DataWorkspace
        Get
            ' CType throws InvalidCastException if the workspace behind this entity's data
            ' service is not a LightSwitchApplication.DataWorkspace. It does not return
            ' Nothing the way TryCast would.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' The registered getter for this entry is _Id_GetImplementationValue. Because Integer is a
    ''' value type, this property can never return Nothing, whatever the implementation holds.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Id() As Integer
        Get
            ' Every public accessor follows this pattern: the value goes through EntityDetails
            ' with the property's shared Entry, never through a field on Tarif01.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of Integer)(Me, Tarif01.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' Assignments go through SetValue with the Id entry. The
            ' _Id_SetImplementationValue callback registered on that entry is where the value
            ' reaches ImplementationEntity.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of Integer)(Me, Tarif01.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Editors hide this from default completion lists at the Advanced level. At run time it is
    ''' still a normal public read/write property, routed through the RowVersion entry exactly like
    ''' the scalar properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' Byte() is a reference type, and nothing here substitutes an empty array. The result
            ' can therefore be Nothing, and callers that index into it must check first.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of Byte())(Me, Tarif01.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' Nothing and arrays of any length are passed on as given. This class applies no
            ' length or content rule, because _RowVersion_Validate adds none.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of Byte())(Me, Tarif01.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' The String properties below share one shape. Each has an EntityStorageProperty(Of ...,
    ''' String) entry, a String slot in DetailsClass and a String member on IImplementation, all
    ''' under the same name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Erfassungscode() As String
        Get
            ' May return Nothing as well as an empty string. Neither is normalized in this class
            ' before it reaches the caller, so code that compares the value should handle both.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set(ByVal value As String)
            ' This side applies no trimming, length limit or required check. Any string, including
            ' Nothing, is handed to SetValue with the Erfassungscode entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property

    ''' <summary>
    ''' Tarifcode has its own entry and slot. Nothing in this class links it to Erfassungscode or
    ''' the Leistung_* properties, so setting one does not update another here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tarifcode() As String
        Get
            ' Read path: GetValue with the Tarifcode entry, whose registered getter
            ' _Tarifcode_GetImplementationValue reads d.ImplementationEntity.Tarifcode.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Tarifcode)
        End Get
        Set(ByVal value As String)
            ' Example: t.Tarifcode = "A1" calls SetValue(Of String)(t, Tarifcode entry, "A1"). The
            ' entry's set callback, _Tarifcode_SetImplementationValue, then assigns "A1" to the
            ' implementation's Tarifcode. The empty _Tarifcode_OnValueChanged adds no follow-up.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Tarifcode, value)
        End Set
    End Property

    ''' <summary>
    ''' The four Leistung_* properties are independent String properties with identical plumbing.
    ''' Adding another needs six pieces: a public property here, a slot, an entry, its callbacks, a
    ''' PropertySet accessor and an IImplementation member.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_D() As String
        Get
            ' Only the entry argument decides what is read. Passing the Leistung_F entry here
            ' would still compile, since both are String entries, and would silently return the
            ' other property's value.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set(ByVal value As String)
            ' The property name on this line has no effect on routing. The Leistung_D entry alone
            ' selects _Leistung_D_SetImplementationValue as the callback that writes the value.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_F() As String
        Get
            ' Keyed by the Leistung_F entry. Its getter, _Leistung_F_GetImplementationValue, reads
            ' the implementation's Leistung_F and nothing else.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set(ByVal value As String)
            ' As with the other string setters, Nothing or any other string reaches the Leistung_F
            ' entry unchanged.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_I() As String
        Get
            ' Reads through the Leistung_I entry. The value can be Nothing or empty, and no
            ' default is applied in this class.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set(ByVal value As String)
            ' Writes through the Leistung_I entry. Its setter callback,
            ' _Leistung_I_SetImplementationValue, is the only code here that changes the
            ' implementation's Leistung_I.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Leistung_E() As String
        Get
            ' Reads through the Leistung_E entry, the last of the four Leistung_* properties. It
            ' is independent of the other three.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set(ByVal value As String)
            ' Writes through the Leistung_E entry. The empty _Leistung_E_Validate means no rule
            ' from this class rejects the value.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property

    ''' <summary>
    ''' Tp_Position is held as a String, so this class does no numeric parsing or range check. For
    ''' example, "07" and "7" stay distinct values.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tp_Position() As String
        Get
            ' The registered getter, _Tp_Position_GetImplementationValue, returns the
            ' implementation's Tp_Position unchanged.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Tp_Position)
        End Get
        Set(ByVal value As String)
            ' Any string, including Nothing, is passed to SetValue with the Tp_Position entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of String)(Me, Tarif01.DetailsClass.PropertySetProperties.Tp_Position, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal is a value type, so this property cannot hold Nothing. This class enforces no range
    ''' or scale, because _Tp_Fr_Proz_Validate is empty.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Tp_Fr_Proz() As Decimal
        Get
            ' Returns the Decimal supplied by _Tp_Fr_Proz_GetImplementationValue. This class does
            ' no rounding on the way out.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of Decimal)(Me, Tarif01.DetailsClass.PropertySetProperties.Tp_Fr_Proz)
        End Get
        Set(ByVal value As Decimal)
            ' Example: setting 12.50 passes 12.50 to SetValue unchanged. Decimal keeps its scale,
            ' so nothing in this class turns it into 12.5.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of Decimal)(Me, Tarif01.DetailsClass.PropertySetProperties.Tp_Fr_Proz, value)
        End Set
    End Property

    ''' <summary>
    ''' This is a reference to another entity. Unlike the scalar properties, its entry carries a
    ''' core getter and a Refresh hook. The value also crosses a type boundary: the public side is
    ''' LightSwitchApplication.MWST, while IImplementation holds an IEntityImplementation.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property MWST() As LightSwitchApplication.MWST
        Get
            ' The type argument is fully qualified, so it names the entity type. The entry is
            ' reached through the full path Tarif01.DetailsClass.PropertySetProperties.MWST.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of LightSwitchApplication.MWST)(Me, Tarif01.DetailsClass.PropertySetProperties.MWST)
        End Get
        Set(ByVal value As LightSwitchApplication.MWST)
            ' No check for Nothing happens here. Whatever is assigned goes to SetValue, and the
            ' MWST entry's setter, _MWST_SetImplementationValue, is where it is mapped onto the
            ' implementation side.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of LightSwitchApplication.MWST)(Me, Tarif01.DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property

    ''' <summary>
    ''' Mirrors MWST in every respect. It has the same eight-callback entry layout, uses an
    ''' EntityReferenceProperty slot, and is typed IEntityImplementation in IImplementation.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Subtotal() As LightSwitchApplication.Subtotal
        Get
            ' The read goes through the Subtotal entry, whose typed getter calls
            ' GetImplementationValue with this instance's _Subtotal slot.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of LightSwitchApplication.Subtotal)(Me, Tarif01.DetailsClass.PropertySetProperties.Subtotal)
        End Get
        Set(ByVal value As LightSwitchApplication.Subtotal)
            ' Like the MWST setter, this passes the value to SetValue without a check for Nothing.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).SetValue(Of LightSwitchApplication.Subtotal)(Me, Tarif01.DetailsClass.PropertySetProperties.Subtotal, value)
        End Set
    End Property

    ''' <summary>
    ''' There is no setter, and the collection entry registers no set callback either. The entry's
    ''' GetReferencedEntities callback is the typed source of the children, while
    ''' GetEntityCollection reads ImplementationEntity.TarifChild01Collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property TarifChild01Collection() As Microsoft.LightSwitch.Framework.EntityCollection(Of TarifChild01)
        Get
            ' Reads the child collection through the TarifChild01Collection entry; the type
            ' argument is the child entity type. TarifChild01CollectionQuery below uses the
            ' same entry to return a query instead.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetValue(Of TarifChild01)(Me, Tarif01.DetailsClass.PropertySetProperties.TarifChild01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Each read of this property calls GetQuery again. Nothing in this class caches the returned
    ''' query between calls.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property TarifChild01CollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of TarifChild01)
        Get
            ' Built on the same entry as TarifChild01Collection, but returns an
            ' IDataServiceQueryable that callers can compose further before reading.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).GetQuery(Of TarifChild01)(Me, Tarif01.DetailsClass.PropertySetProperties.TarifChild01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Holds the per-instance storage slots and the framework plumbing for Tarif01. It is
    ''' hidden from editors and stepped over by the debugger.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass, Tarif01.DetailsClass.IImplementation, Tarif01.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Tarif01, Tarif01.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Tarif01, Tarif01.DetailsClass))

        ''' <summary>
        ''' Registers the entity-level callbacks in this order: factory, created hook, then the
        ''' save-with-errors check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __Tarif01Entry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).Entry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Tarif01, Tarif01.DetailsClass).Entry(AddressOf __Tarif01_CreateNew, AddressOf __Tarif01_Created, AddressOf __Tarif01_AllowSaveWithErrors)

        ''' <summary>
        ''' One storage slot per property. The Entry fields in PropertySetProperties reach these
        ''' private slots only through the matching _Stub methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Data

        ''' <summary>
        ''' The Data type argument is Byte(), matching the RowVersion entry. _RowVersion_Stub passes
        ''' this field to a DetailsCallback declared over exactly that Data type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()).Data

        ''' <summary>
        ''' The only code in this class that names this field is _Erfassungscode_Stub. Renaming the
        ''' field means changing that stub's body as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Tarifcode_Stub. The Tarifcode entry reaches this field solely through
        ''' that stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Leistung_D_Stub. Each Leistung_* property has its own slot, and none of
        ''' them are shared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Leistung_F_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Leistung_I_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Leistung_E_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' Named only by _Tp_Position_Stub. It is a String slot like the other text properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Position As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data

        ''' <summary>
        ''' A Decimal-typed slot. _Tp_Fr_Proz_Stub must declare its callback over the same Decimal
        ''' Data type for the call inside it to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Fr_Proz As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal).Data

        ''' <summary>
        ''' Reference properties use EntityReferenceProperty data rather than storage data. The
        ''' core getter and Refresh callbacks on the MWST entry work against this slot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST).Data

        ''' <summary>
        ''' Unlike a storage slot, this reference slot is passed directly to GetImplementationValue,
        ''' SetImplementationValue and RefreshNavigationProperty, not only to its stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Subtotal As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal).Data

        ''' <summary>
        ''' Slot for the child collection. The collection itself comes from
        ''' ImplementationEntity; see _TarifChild01Collection_GetEntityCollection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChild01Collection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01).Data

        ''' <summary>
        ''' Shared constructor of DetailsClass. It runs once, before the first instance is created
        ''' or the first shared member is accessed, and the __Tarif01Entry initializer runs as part
        ''' of the same type initialization.
        ''' </summary>
        Shared Sub New()
            ' Reading this shared field runs PropertySetProperties' shared initializers as
            ' soon as DetailsClass is first touched, so every property Entry exists before any
            ' Tarif01 uses it. The local is never read. The line is there only for this side
            ' effect.
            Dim initializeEntry As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Entry = Tarif01.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' This factory is the first callback in __Tarif01Entry. es is forwarded without a check,
        ''' so a Nothing set reaches the constructor exactly as it does with New Tarif01().
        ''' </summary>
        Private Shared Function __Tarif01_CreateNew(ByVal es As Microsoft.LightSwitch.[Framework].EntitySet(Of Tarif01)) As Tarif01
            ' The factory always passes the given set through, whereas the parameterless
            ' constructor passes Nothing.
            Return New Tarif01(es)
        End Function

        ''' <summary>
        ''' This created hook is the second callback in __Tarif01Entry. Its body is empty, so a new
        ''' Tarif01 gets no default values from this class, and every property starts with whatever
        ''' the implementation object holds.
        ''' </summary>
        Private Shared Sub __Tarif01_Created(ByVal e As Tarif01)
        End Sub

        ''' <summary>
        ''' e is never read, so the result cannot depend on the entity's state or its validation
        ''' results. Changing the literal below changes the answer for every Tarif01 at once.
        ''' </summary>
        Private Shared Function __Tarif01_AllowSaveWithErrors(ByVal e As Tarif01) As Boolean
            ' Always False, for every Tarif01 instance. This is the value the framework
            ' receives through the third callback of __Tarif01Entry.
            Dim returnValue As Boolean = False
            Return returnValue
        End Function

        ' Instance properties
        Public ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Tarif01, Tarif01.DetailsClass)
            Get
                ' Returns the base Commands, typed as EntityCommandSet(Of Tarif01, DetailsClass).
                ' That is the same type given as the fifth type argument of the EntityDetails
                ' base.
                Return MyBase.Commands
            End Get
        End Property

        Public ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Tarif01, Tarif01.DetailsClass)
            Get
                ' Returns the base Methods, typed as EntityMethodSet(Of Tarif01, DetailsClass),
                ' which is the sixth type argument of the base.
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base Properties so callers get the typed PropertySet, with one accessor
        ''' per property.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Tarif01.DetailsClass.PropertySet
            Get
                ' This return relies on the base Properties being of the PropertySet type named as
                ' the fourth type argument of EntityDetails.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed view of the per-instance property objects. Each accessor looks up its shared Entry
        ''' from PropertySetProperties with GetItem and casts the result to the matching
        ''' EntityStorageProperty, EntityReferenceProperty or EntityCollectionProperty. The class
        ''' holds no fields of its own.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Tarif01, Tarif01.DetailsClass)

            ''' <summary>
            ''' The cast target must agree with the entry's kind and type argument. The Id entry is
            ''' EntityStorageProperty(..., Integer), so this accessor casts to exactly that.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if GetItem returns an item of
                    ' another type. A mismatch would therefore surface later as a null
                    ' reference, not here.
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' The cast target is Byte(), matching the RowVersion entry's declaration.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte())
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor for Erfassungscode. The entry field and this accessor must
            ''' name the same property for the lookup to match.
            ''' </summary>
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Looks up the Tarifcode entry. Pointing this at another String entry would still
            ''' compile and would return the wrong property object.
            ''' </summary>
            Public ReadOnly Property Tarifcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Tarifcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor keyed by the Leistung_D entry.
            ''' </summary>
            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor keyed by the Leistung_F entry.
            ''' </summary>
            Public ReadOnly Property Leistung_F() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Leistung_F), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor keyed by the Leistung_I entry.
            ''' </summary>
            Public ReadOnly Property Leistung_I() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Leistung_I), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor keyed by the Leistung_E entry.
            ''' </summary>
            Public ReadOnly Property Leistung_E() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Leistung_E), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' String storage accessor keyed by the Tp_Position entry.
            ''' </summary>
            Public ReadOnly Property Tp_Position() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Tp_Position), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The cast is to the Decimal storage type, matching the Tp_Fr_Proz entry.
            ''' </summary>
            Public ReadOnly Property Tp_Fr_Proz() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Tp_Fr_Proz), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' Reference entries are cast to EntityReferenceProperty, not EntityStorageProperty.
            ''' Casting this item to the storage type would yield Nothing through TryCast unless the
            ''' item were also of that type.
            ''' </summary>
            Public ReadOnly Property MWST() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.MWST), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST))
                End Get
            End Property

            ''' <summary>
            ''' Reference accessor for Subtotal, cast the same way as MWST.
            ''' </summary>
            Public ReadOnly Property Subtotal() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.Subtotal), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal))
                End Get
            End Property

            ''' <summary>
            ''' The collection entry is cast to EntityCollectionProperty over
            ''' LightSwitchApplication.TarifChild01, the same element type that the public
            ''' TarifChild01Collection returns.
            ''' </summary>
            Public ReadOnly Property TarifChild01Collection() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01)
                Get
                    Return TryCast(Me.GetItem(Tarif01.DetailsClass.PropertySetProperties.TarifChild01Collection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Declared Friend, so it is visible across the assembly. It holds the shared Entry for
        ''' each property and the private shared callbacks that those entries point to.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Each Entry ties a property name to its callbacks: stub, read-only check,
            ''' validation, get, set and change notification. In every entry here the name
            ''' string equals the property name. All delegates point at shared methods, so no
            ''' entry depends on another having been created first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Entry("Id", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' The argument order is name, stub, read-only check, validate, getter, setter and
            ''' change hook. RowVersion follows that order exactly, pointing each position at its
            ''' own _RowVersion_ method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()).Entry("RowVersion", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Wires Erfassungscode to its six callbacks in the same fixed order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Erfassungscode", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Erfassungscode_Stub), AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)

            ''' <summary>
            ''' Every AddressOf target must fit the delegate at its position. Swapping
            ''' _Tarifcode_GetImplementationValue with _Leistung_D_GetImplementationValue would
            ''' still compile, since both are Function(DetailsClass) As String, but it would route
            ''' Tarifcode to the wrong implementation property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Tarifcode", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Tarifcode_Stub), AddressOf _Tarifcode_ComputeIsReadOnly, AddressOf _Tarifcode_Validate, AddressOf _Tarifcode_GetImplementationValue, AddressOf _Tarifcode_SetImplementationValue, AddressOf _Tarifcode_OnValueChanged)

            ''' <summary>
            ''' The Leistung_D entry, with callbacks all named _Leistung_D_ to keep the pairing
            ''' visible.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Leistung_D", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Leistung_D_Stub), AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)

            ''' <summary>
            ''' The Leistung_F entry, wired like Leistung_D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Leistung_F", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Leistung_F_Stub), AddressOf _Leistung_F_ComputeIsReadOnly, AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)

            ''' <summary>
            ''' The Leistung_I entry, wired like Leistung_D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Leistung_I", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Leistung_I_Stub), AddressOf _Leistung_I_ComputeIsReadOnly, AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)

            ''' <summary>
            ''' The Leistung_E entry, wired like Leistung_D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Leistung_E", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Leistung_E_Stub), AddressOf _Leistung_E_ComputeIsReadOnly, AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)

            ''' <summary>
            ''' The Tp_Position entry. Its callbacks are typed over String like the other text
            ''' entries.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Position As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Entry("Tp_Position", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data)(AddressOf _Tp_Position_Stub), AddressOf _Tp_Position_ComputeIsReadOnly, AddressOf _Tp_Position_Validate, AddressOf _Tp_Position_GetImplementationValue, AddressOf _Tp_Position_SetImplementationValue, AddressOf _Tp_Position_OnValueChanged)

            ''' <summary>
            ''' The Tp_Fr_Proz entry. The stub's Data type and both value callbacks are typed over
            ''' Decimal, and all three must change together if the type ever changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Fr_Proz As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal).Entry("Tp_Fr_Proz", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal).Data)(AddressOf _Tp_Fr_Proz_Stub), AddressOf _Tp_Fr_Proz_ComputeIsReadOnly, AddressOf _Tp_Fr_Proz_Validate, AddressOf _Tp_Fr_Proz_GetImplementationValue, AddressOf _Tp_Fr_Proz_SetImplementationValue, AddressOf _Tp_Fr_Proz_OnValueChanged)

            ''' <summary>
            ''' Reference entries take two more callbacks than storage entries: a core getter
            ''' that returns the raw IEntityImplementation, and a Refresh hook. The arguments
            ''' are positional, so keep them in the order the Entry constructor declares.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST).Entry("MWST", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST).Data)(AddressOf _MWST_Stub), AddressOf _MWST_ComputeIsReadOnly, AddressOf _MWST_Validate, AddressOf _MWST_GetCoreImplementationValue, AddressOf _MWST_GetImplementationValue, AddressOf _MWST_SetImplementationValue, AddressOf _MWST_Refresh, AddressOf _MWST_OnValueChanged)

            ''' <summary>
            ''' Uses the same eight-callback layout as MWST: stub, read-only check, validate, core
            ''' getter, typed getter, setter, Refresh and change hook.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Subtotal As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal).Entry("Subtotal", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal).Data)(AddressOf _Subtotal_Stub), AddressOf _Subtotal_ComputeIsReadOnly, AddressOf _Subtotal_Validate, AddressOf _Subtotal_GetCoreImplementationValue, AddressOf _Subtotal_GetImplementationValue, AddressOf _Subtotal_SetImplementationValue, AddressOf _Subtotal_Refresh, AddressOf _Subtotal_OnValueChanged)

            ''' <summary>
            ''' The collection entry has no read-only, validate, setter or change callbacks,
            ''' which matches the ReadOnly TarifChild01Collection property. It only resolves the
            ''' referenced child entities and the underlying collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifChild01Collection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01).Entry("TarifChild01Collection", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01).Data)(AddressOf _TarifChild01Collection_Stub), AddressOf _TarifChild01Collection_GetReferencedEntities, AddressOf _TarifChild01Collection_GetEntityCollection)

            ''' <summary>
            ''' An empty public constructor. All the other members of this class are shared, so an
            ''' instance carries no state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Gives shared code access to this DetailsClass instance's private _Id slot. The
            ''' callback c receives d, the slot, and sf, which is passed through unchanged.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Integer).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' e is not inspected, so the answer is the same whether the entity is new, changed or
            ''' unchanged.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                ' Always False for every instance, so this hook never makes Id read-only.
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            ''' <summary>
            ''' Adds nothing to r, so Id carries no validation rule of its own here. The other
            ''' _Validate methods in this class are empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Id_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As Integer
                ' This is the getter registered on the Id entry. The value is held by
                ' ImplementationEntity, not by Tarif01 itself.
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' This is the set callback for Id. v is written with no range check, so zero and
            ''' negative values pass through as given.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As Integer)
                ' This callback does not touch the _Id slot. Only the implementation object
                ' receives v.
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty, so a change to Id triggers nothing further from this class. The other
            ''' _OnValueChanged methods are empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Same shape as _Id_Stub, but over the Byte() Data type. The callback receives this
            ''' instance's _RowVersion slot.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Byte()).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Also always False, so this hook leaves RowVersion writable through its public
            ''' setter.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the implementation's RowVersion as is. It may be Nothing, and this getter
            ''' substitutes nothing.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' v may be Nothing. It is stored without a check.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Erfassungscode entry. It gives the callback this instance's
            ''' _Erfassungscode slot and passes sf along.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub

            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Erfassungscode_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Example: if the implementation holds "X", the public Erfassungscode getter ends here
            ''' and returns "X" unchanged.
            ''' </summary>
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function

            ''' <summary>
            ''' The final step of the Erfassungscode setter path. v, including Nothing or an empty
            ''' string, is written unchanged.
            ''' </summary>
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub

            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Tarifcode entry, passing this instance's _Tarifcode slot.
            ''' </summary>
            Private Shared Sub _Tarifcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Tarifcode, sf)
            End Sub

            Private Shared Function _Tarifcode_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Tarifcode_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Tarifcode entry. It reads only the implementation's Tarifcode.
            ''' </summary>
            Private Shared Function _Tarifcode_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Tarifcode
            End Function

            ''' <summary>
            ''' Setter for the Tarifcode entry. This is the last point in this class where the
            ''' assigned value can be seen before it is stored.
            ''' </summary>
            Private Shared Sub _Tarifcode_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Tarifcode = v
            End Sub

            Private Shared Sub _Tarifcode_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Leistung_D entry.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_D, sf)
            End Sub

            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Leistung_D_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Leistung_D entry. It returns the implementation's value unchanged.
            ''' </summary>
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function

            ''' <summary>
            ''' Setter for the Leistung_D entry. It writes v without trimming or a length check.
            ''' </summary>
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_D = v
            End Sub

            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Leistung_F entry.
            ''' </summary>
            Private Shared Sub _Leistung_F_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_F, sf)
            End Sub

            Private Shared Function _Leistung_F_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Leistung_F_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Leistung_F entry.
            ''' </summary>
            Private Shared Function _Leistung_F_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_F
            End Function

            ''' <summary>
            ''' Setter for the Leistung_F entry. It writes v unchanged.
            ''' </summary>
            Private Shared Sub _Leistung_F_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_F = v
            End Sub

            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Leistung_I entry.
            ''' </summary>
            Private Shared Sub _Leistung_I_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_I, sf)
            End Sub

            Private Shared Function _Leistung_I_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Leistung_I_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Leistung_I entry.
            ''' </summary>
            Private Shared Function _Leistung_I_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_I
            End Function

            ''' <summary>
            ''' Setter for the Leistung_I entry. It writes v unchanged.
            ''' </summary>
            Private Shared Sub _Leistung_I_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_I = v
            End Sub

            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Leistung_E entry.
            ''' </summary>
            Private Shared Sub _Leistung_E_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_E, sf)
            End Sub

            Private Shared Function _Leistung_E_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Leistung_E_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Leistung_E entry.
            ''' </summary>
            Private Shared Function _Leistung_E_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_E
            End Function

            ''' <summary>
            ''' Setter for the Leistung_E entry. It writes v unchanged.
            ''' </summary>
            Private Shared Sub _Leistung_E_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_E = v
            End Sub

            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Tp_Position entry.
            ''' </summary>
            Private Shared Sub _Tp_Position_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, String).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Position, sf)
            End Sub

            Private Shared Function _Tp_Position_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Tp_Position_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Getter for the Tp_Position entry. The String is returned as stored, with no parsing.
            ''' </summary>
            Private Shared Function _Tp_Position_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As String
                Return d.ImplementationEntity.Tp_Position
            End Function

            ''' <summary>
            ''' Setter for the Tp_Position entry. Text such as "07" is stored as given.
            ''' </summary>
            Private Shared Sub _Tp_Position_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Tp_Position = v
            End Sub

            Private Shared Sub _Tp_Position_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Tp_Fr_Proz entry. Its callback type is declared over Decimal Data to
            ''' match _Tp_Fr_Proz.
            ''' </summary>
            Private Shared Sub _Tp_Fr_Proz_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Tarif01, Tarif01.DetailsClass, Decimal).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Fr_Proz, sf)
            End Sub

            Private Shared Function _Tp_Fr_Proz_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Tp_Fr_Proz_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' This method does no rounding or rescaling, so a stored 12.50 comes back as 12.50.
            ''' </summary>
            Private Shared Function _Tp_Fr_Proz_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As Decimal
                Return d.ImplementationEntity.Tp_Fr_Proz
            End Function

            ''' <summary>
            ''' The write is not rounded either. For example, 0.125 reaches the implementation
            ''' unchanged.
            ''' </summary>
            Private Shared Sub _Tp_Fr_Proz_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.Tp_Fr_Proz = v
            End Sub

            Private Shared Sub _Tp_Fr_Proz_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the MWST reference entry. It passes the EntityReferenceProperty slot _MWST,
            ''' not a storage slot.
            ''' </summary>
            Private Shared Sub _MWST_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.MWST).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._MWST, sf)
            End Sub

            ''' <summary>
            ''' The read-only hook for MWST. It always returns False, so a link can be changed for
            ''' every instance.
            ''' </summary>
            Private Shared Function _MWST_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _MWST_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw implementation-side reference as IEntityImplementation.
            ''' _MWST_GetImplementationValue below is the path that returns the typed
            ''' LightSwitchApplication.MWST.
            ''' </summary>
            Private Shared Function _MWST_GetCoreImplementationValue(ByVal d As Tarif01.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returned without conversion. The core getter hands over the implementation-side
                ' object exactly as IImplementation exposes it.
                Return d.ImplementationEntity.MWST
            End Function

            Private Shared Function _MWST_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As LightSwitchApplication.MWST
                ' Inside PropertySetProperties, the bare name MWST binds to the shared Entry
                ' field declared above, not to the MWST entity type. That is why the type is
                ' always written as LightSwitchApplication.MWST in this class. Renaming the
                ' field would change what the bare name refers to here.
                Return d.GetImplementationValue(Of LightSwitchApplication.MWST, LightSwitchApplication.MWST.DetailsClass)(MWST, d._MWST)
            End Function

            Private Shared Sub _MWST_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As LightSwitchApplication.MWST)
                ' The lambda is how the shared helper writes into the implementation object. i
                ' is that object, and ev is stored in its MWST property, which IImplementation
                ' types as IEntityImplementation rather than MWST.
                d.SetImplementationValue(Of LightSwitchApplication.MWST, LightSwitchApplication.MWST.DetailsClass)(MWST, d._MWST, Sub(i, ev) i.MWST = ev, v)
            End Sub

            Private Shared Sub _MWST_Refresh(ByVal d As Tarif01.DetailsClass)
                ' This is the Refresh hook registered on the MWST entry. It hands the entry
                ' and this instance's storage slot to the base class.
                d.RefreshNavigationProperty(Of LightSwitchApplication.MWST)(MWST, d._MWST)
            End Sub

            Private Shared Sub _MWST_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the Subtotal reference entry. It passes this instance's _Subtotal slot.
            ''' </summary>
            Private Shared Sub _Subtotal_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.Subtotal).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._Subtotal, sf)
            End Sub

            ''' <summary>
            ''' The read-only hook for Subtotal. It always returns False, independent of e.
            ''' </summary>
            Private Shared Function _Subtotal_ComputeIsReadOnly(ByVal e As Tarif01) As Boolean
                Dim returnValue As Boolean = False
                Return returnValue
            End Function

            Private Shared Sub _Subtotal_Validate(ByVal e As Tarif01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' The Subtotal counterpart of _MWST_GetCoreImplementationValue, registered as the core
            ''' getter in the Subtotal entry.
            ''' </summary>
            Private Shared Function _Subtotal_GetCoreImplementationValue(ByVal d As Tarif01.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Subtotal
            End Function

            Private Shared Function _Subtotal_GetImplementationValue(ByVal d As Tarif01.DetailsClass) As LightSwitchApplication.Subtotal
                ' As with MWST, the bare name Subtotal here is the shared Entry field, and the
                ' entity type is spelled out as LightSwitchApplication.Subtotal.
                Return d.GetImplementationValue(Of LightSwitchApplication.Subtotal, LightSwitchApplication.Subtotal.DetailsClass)(Subtotal, d._Subtotal)
            End Function

            Private Shared Sub _Subtotal_SetImplementationValue(ByVal d As Tarif01.DetailsClass, ByVal v As LightSwitchApplication.Subtotal)
                ' Same pattern as _MWST_SetImplementationValue: the lambda stores the value
                ' into the implementation object's Subtotal, typed as IEntityImplementation.
                d.SetImplementationValue(Of LightSwitchApplication.Subtotal, LightSwitchApplication.Subtotal.DetailsClass)(Subtotal, d._Subtotal, Sub(i, ev) i.Subtotal = ev, v)
            End Sub

            ''' <summary>
            ''' The Refresh hook of the Subtotal entry. It does no reloading of its own and defers
            ''' entirely to RefreshNavigationProperty with the entry and the _Subtotal slot.
            ''' </summary>
            Private Shared Sub _Subtotal_Refresh(ByVal d As Tarif01.DetailsClass)
                d.RefreshNavigationProperty(Of LightSwitchApplication.Subtotal)(Subtotal, d._Subtotal)
            End Sub

            Private Shared Sub _Subtotal_OnValueChanged(ByVal e As Tarif01)
            End Sub

            ''' <summary>
            ''' Stub for the collection entry. It passes the EntityCollectionProperty slot
            ''' _TarifChild01Collection.
            ''' </summary>
            Private Shared Sub _TarifChild01Collection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Tarif01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Tarif01, Tarif01.DetailsClass, LightSwitchApplication.TarifChild01).Data), ByVal d As Tarif01.DetailsClass, ByVal sf As Object)
                c(d, d._TarifChild01Collection, sf)
            End Sub

            Private Shared Function _TarifChild01Collection_GetReferencedEntities(ByVal d As Tarif01.DetailsClass) As System.Collections.Generic.IEnumerable(Of TarifChild01)
                ' TarifChild01Collection here is the shared Entry field. It is passed together
                ' with this instance's storage slot so the base class can resolve the child
                ' entities.
                Return d.GetReferencedEntities(Of LightSwitchApplication.TarifChild01, LightSwitchApplication.TarifChild01.DetailsClass)(TarifChild01Collection, d._TarifChild01Collection)
            End Function

            Private Shared Function _TarifChild01Collection_GetEntityCollection(ByVal d As Tarif01.DetailsClass) As System.Collections.IEnumerable
                ' Returns the implementation's non-generic IEnumerable.
                ' _TarifChild01Collection_GetReferencedEntities above is the typed path.
                Return d.ImplementationEntity.TarifChild01Collection
            End Function

        End Class

        ''' <summary>
        ''' Contract for the underlying implementation object. It has the same properties as
        ''' Tarif01, but references are typed IEntityImplementation and the child collection is
        ''' a read-only, non-generic IEnumerable.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Implementers hold the actual values. Every Tarif01 getter and setter for Id ends in
            ''' this member, through _Id_GetImplementationValue and _Id_SetImplementationValue.
            ''' </summary>
            Property Id() As Integer

            ''' <summary>
            ''' Read and written by _RowVersion_GetImplementationValue and
            ''' _RowVersion_SetImplementationValue.
            ''' </summary>
            Property RowVersion() As Byte()

            ''' <summary>
            ''' Read and written by the two Erfassungscode value callbacks.
            ''' </summary>
            Property Erfassungscode() As String

            ''' <summary>
            ''' Read and written by the two Tarifcode value callbacks.
            ''' </summary>
            Property Tarifcode() As String

            ''' <summary>
            ''' Read and written by the Leistung_D value callbacks.
            ''' </summary>
            Property Leistung_D() As String

            ''' <summary>
            ''' Read and written by the Leistung_F value callbacks.
            ''' </summary>
            Property Leistung_F() As String

            ''' <summary>
            ''' Read and written by the Leistung_I value callbacks.
            ''' </summary>
            Property Leistung_I() As String

            ''' <summary>
            ''' Read and written by the Leistung_E value callbacks.
            ''' </summary>
            Property Leistung_E() As String

            ''' <summary>
            ''' Read and written by the Tp_Position value callbacks, as a String.
            ''' </summary>
            Property Tp_Position() As String

            ''' <summary>
            ''' A Decimal member. Its type must match the Decimal used by the Tp_Fr_Proz entry, slot
            ''' and public property.
            ''' </summary>
            Property Tp_Fr_Proz() As Decimal

            ''' <summary>
            ''' Typed IEntityImplementation rather than MWST. _MWST_GetImplementationValue and
            ''' _MWST_SetImplementationValue map between the two.
            ''' </summary>
            Property MWST() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Typed IEntityImplementation, like MWST. _Subtotal_GetCoreImplementationValue returns
            ''' it unchanged, while the typed getter and setter map it to and from
            ''' LightSwitchApplication.Subtotal.
            ''' </summary>
            Property Subtotal() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' ReadOnly here as well, matching the entry that registers no setter for the
            ''' collection.
            ''' </summary>
            ReadOnly Property TarifChild01Collection() As System.Collections.IEnumerable

        End Interface

    End Class

End Class
