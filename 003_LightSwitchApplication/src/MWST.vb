''' <summary>
''' Defines an entity with a text Bezeichnung, an integer Id, a byte-array RowVersion and eight
''' related collections, built on the LightSwitch entity base classes. Every public property is a
''' thin accessor. It passes the instance and a shared Entry from PropertySetProperties to the
''' static EntityDetails helpers, and those helpers do the actual get, set or query work. The nested
''' DetailsClass keeps one Data slot per property, and each Entry reaches the right slot through a
''' small stub method. Stored values are finally read from and written to the IImplementation object
''' behind ImplementationEntity. The instance constructor must run EntityDetails.Initialize before
''' any property is touched, and DetailsClass's shared constructor makes every Entry exist once that
''' class is initialized.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class MWST
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of MWST, MWST.DetailsClass)

    ''' <summary>
    ''' Parameterless form. It passes Nothing as the entity set to the set-taking constructor, so
    ''' both ways of building an instance go through the same base call and the same Initialize
    ''' step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' The DetailsClass factory __MWST_CreateNew uses this overload when the framework asks for an
    ''' instance belonging to a given set. entitySet is Nothing when this overload is reached from
    ''' the parameterless constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of MWST))
        MyBase.New(entitySet)
        ' Details setup comes right after the base constructor and before the constructor returns.
        ' Every getter and setter below passes Me to the EntityDetails helpers, so no caller can
        ' reach them before this step has run.
        Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Returns the application-wide current instance, typed to this program's DataWorkspace. No
    ''' entity state is consulted, so every MWST sees the same object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application As Global.Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Walks from this entity to its set, from the set to its data service, and from the service to
    ''' its workspace. Each link is dereferenced without a check, so the entity has to be attached
    ''' to a set whose data service has a workspace.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            ' DirectCast throws InvalidCastException if the workspace is some other DataWorkspace
            ' type; it never converts the object and never returns Nothing for a wrong type.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    #Region "Primitive Properties"

    ''' <summary>
    ''' Text value with no field in this class. The getter and setter hand the Bezeichnung Entry to
    ''' the helpers, and that Entry carries the delegates that reach DetailsClass._Bezeichnung and
    ''' ImplementationEntity.Bezeichnung.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bezeichnung As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of String)(Me, MWST.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(ByVal value As String)
            ' The setter makes no check of its own. Read-only state, validation and change
            ' handling come from the hooks registered on the Bezeichnung Entry, and as shown those
            ' hooks add no rule, so an empty string or Nothing is not rejected by this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).SetValue(Of String)(Me, MWST.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' Integer value using the same accessor pattern as Bezeichnung. Its Entry reports it as never
    ''' read-only (_Id_ComputeIsReadOnly returns False), so the setter is open to any caller.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Id As Integer
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Integer)(Me, MWST.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The value is passed on as given; 0, negative numbers and duplicates across instances
            ' are not checked anywhere in this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).SetValue(Of Integer)(Me, MWST.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' EditorBrowsable Advanced keeps this member out of the ordinary member lists in editors.
    ''' Reads and writes still go through GetValue and SetValue with the RowVersion Entry.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced), Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property RowVersion As Byte()
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Byte())(Me, MWST.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' _RowVersion_Validate adds no rule, so nothing in this class rejects Nothing or an
            ' array of any length.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).SetValue(Of Byte())(Me, MWST.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' Returns the related MWSTDetail items as a typed EntityCollection. There is no setter, so
    ''' callers cannot replace the collection object itself. This property and MWSTDetailQuery both
    ''' pass the same PropertySetProperties.MWSTDetail Entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MWSTDetail As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.MWSTDetail)
        Get
            ' GetValue is called with the element type MWSTDetail rather than the collection type,
            ' and the helper returns the EntityCollection built for that Entry.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWSTDetail)(Me, MWST.DetailsClass.PropertySetProperties.MWSTDetail)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the same relation. GetQuery returns an IDataServiceQueryable instead of the
    ''' loaded collection, so callers can build further query operators on it instead of working
    ''' with EntityCollection items.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property MWSTDetailQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.MWSTDetail)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.MWSTDetail)(Me, MWST.DetailsClass.PropertySetProperties.MWSTDetail)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as MWSTDetail for Medikamente items. The name "Medikamente" ties together this
    ''' getter, MedikamenteQuery, the _Medikamente slot, ImplementationEntity.Medikamente and the
    ''' name string in its Entry, so renaming one of them means renaming the others as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Medikamente As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Medikamente)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.Medikamente)(Me, MWST.DetailsClass.PropertySetProperties.Medikamente)
        End Get
    End Property

    ''' <summary>
    ''' Queryable counterpart of Medikamente. Both properties use the Medikamente Entry, so they
    ''' describe the same relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MedikamenteQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.Medikamente)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Medikamente)(Me, MWST.DetailsClass.PropertySetProperties.Medikamente)
        End Get
    End Property

    ''' <summary>
    ''' The property name is singular, but it returns a collection of TarifSetItem entities, like
    ''' the other navigation properties here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property TarifSetItem As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.TarifSetItem)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifSetItem)(Me, MWST.DetailsClass.PropertySetProperties.TarifSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the TarifSetItem relation, resolved through the same Entry as the collection
    ''' getter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property TarifSetItemQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.TarifSetItem)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.TarifSetItem)(Me, MWST.DetailsClass.PropertySetProperties.TarifSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Despite its name, this property holds Labor entities; the Labor01 element type belongs to
    ''' Labor01Collection. Pick between the two by element type, not by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Labor01 As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Labor)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor)(Me, MWST.DetailsClass.PropertySetProperties.Labor01)
        End Get
    End Property

    ''' <summary>
    ''' Returns a query over Labor items. It uses the Labor01 Entry, which is the one whose element
    ''' type is Labor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Labor01Query As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.Labor)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Labor)(Me, MWST.DetailsClass.PropertySetProperties.Labor01)
        End Get
    End Property

    ''' <summary>
    ''' Collection of Labor01 entities. It is distinct from the Labor01 property above, which holds
    ''' Labor entities under a different Entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Labor01Collection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Labor01)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor01)(Me, MWST.DetailsClass.PropertySetProperties.Labor01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Queryable view of the Labor01 items. It shares the Labor01Collection Entry with the
    ''' collection getter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property Labor01CollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.Labor01)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Labor01)(Me, MWST.DetailsClass.PropertySetProperties.Labor01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related Tarif01 items, reached through the Tarif01Collection Entry and the
    ''' _Tarif01Collection slot.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property Tarif01Collection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Tarif01)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.Tarif01)(Me, MWST.DetailsClass.PropertySetProperties.Tarif01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of Tarif01Collection. It returns IDataServiceQueryable and not an
    ''' EntityCollection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Tarif01CollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.Tarif01)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Tarif01)(Me, MWST.DetailsClass.PropertySetProperties.Tarif01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related ReOffKopf items. Like every navigation property here it is read-only,
    ''' so items are reached through the collection it returns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, MWST.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Queryable view of the ReOffKopf relation, built from the same Entry as ReOffKopfCollection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffKopf)(Me, MWST.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related ReOffPos items. ReOffKopfCollection and this property are separate
    ''' relations, each with its own Entry and slot.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public ReadOnly Property ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffPos)(Me, MWST.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of ReOffPosCollection, using the ReOffPosCollection Entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffPosCollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffPos)(Me, MWST.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property

    #End Region

    ''' <summary>
    ''' Per-instance companion that holds each property's storage slot and exposes typed Commands,
    ''' Methods and Properties. Its base EntityDetails is parameterized with this class,
    ''' IImplementation and PropertySet, which links the slots, the backing contract and the
    ''' property list.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass, MWST.DetailsClass.IImplementation, MWST.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of MWST, MWST.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of MWST, MWST.DetailsClass))

        ''' <summary>
        ''' Single shared registration of the entity-level hooks: the factory, the created callback
        ''' and the save-with-errors rule. It is set once in the shared constructor, and ReadOnly
        ''' prevents any later reassignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __MWSTEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).Entry
        ''' <summary>
        ''' The per-property Data slots start here. Each one belongs to a single DetailsClass
        ''' instance and is reached from outside only through its matching _X_Stub method.
        ''' DebuggerBrowsable Never hides these slots from debugger views.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer).Data
        ''' <summary>
        ''' Slot for RowVersion. It is typed Byte(), so its stub, Entry and the IImplementation
        ''' member must all agree on that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Navigation slots use EntityCollectionProperty Data instead of EntityStorageProperty
        ''' Data, matching the two kinds of Entry declared in PropertySetProperties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTDetail As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Medikamente As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifSetItem As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data
        ''' <summary>
        ''' The slot named _Labor01 is typed to Labor, which matches the Labor01 accessor;
        ''' _Labor01Collection below is the one typed to Labor01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Labor01 As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Labor01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarif01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffKopfCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffPosCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data

        ''' <summary>
        ''' Runs once, before DetailsClass is first used. It creates the entity-level Entry and then
        ''' makes sure the property entries exist too.
        ''' </summary>
        Shared Sub New()
            ' Wraps the three shared methods below as delegates. __MWST_CreateNew builds an
            ' instance for an EntitySet, __MWST_Created is the created callback, and
            ' __MWST_AllowSaveWithErrors supplies the save rule.
            __MWSTEntry = New Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of MWST, MWST.DetailsClass).Entry(New Func(Of Global.Microsoft.LightSwitch.Framework.EntitySet(Of MWST), MWST)(AddressOf __MWST_CreateNew), New Action(Of MWST)(AddressOf __MWST_Created), New Func(Of MWST, Boolean)(AddressOf __MWST_AllowSaveWithErrors))
            ' The assignment is kept for its side effect. Reading one shared field of
            ' PropertySetProperties makes the runtime initialize that class, which creates every
            ' property Entry, so all of them exist once DetailsClass's shared constructor has
            ' finished.
            Dim initializeEntry As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Entry = MWST.DetailsClass.PropertySetProperties.Bezeichnung
        End Sub

        ''' <summary>
        ''' Factory registered on the Entry. It always goes through the set-taking constructor, so
        ''' instances created by the framework also run EntityDetails.Initialize.
        ''' </summary>
        Private Shared Function __MWST_CreateNew(ByVal es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of MWST)) As MWST
            Return New MWST(es)
        End Function

        ''' <summary>
        ''' Created callback registered on the Entry. Its body is empty, so a new instance gets
        ''' nothing beyond what its constructor did.
        ''' </summary>
        Private Shared Sub __MWST_Created(ByVal e As MWST)
        End Sub

        ''' <summary>
        ''' Returns False for every instance, without looking at the argument. So this hook never
        ''' reports that an MWST with validation errors may be saved.
        ''' </summary>
        Private Shared Function __MWST_AllowSaveWithErrors(ByVal e As MWST) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Empty constructor. Each slot keeps its type's default value until the framework fills
        ''' it.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base member only to give callers the concrete EntityCommandSet type; the
        ''' object returned is the base's own.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of MWST, MWST.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same narrowing for methods. No new set is created here; the base instance is returned.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of MWST, MWST.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base Properties value typed as this entity's PropertySet, so callers get
        ''' named members such as Bezeichnung without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As MWST.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed lookup over the registered properties. Each getter asks the base GetItem for the
        ''' item registered under the matching shared Entry and casts the result to its concrete
        ''' property type.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of MWST, MWST.DetailsClass)

            Public Sub New()
            End Sub

            Public ReadOnly Property Bezeichnung As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String)
                Get
                    ' TryCast yields Nothing instead of throwing if GetItem returns an item of
                    ' another type. Callers of these getters must therefore be ready for Nothing.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Bezeichnung), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer)
                Get
                    ' Returns the Id property object from the set, not the integer value itself.
                    ' It is the handle that carries this property's metadata.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Id), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte())
                Get
                    ' Property object for RowVersion, found with the RowVersion Entry as its key.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.RowVersion), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()))
                End Get
            End Property

            Public ReadOnly Property MWSTDetail As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail)
                Get
                    ' Navigation items come back as EntityCollectionProperty, so callers working
                    ' with property objects can tell relations apart from stored values by their
                    ' type.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.MWSTDetail), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail))
                End Get
            End Property

            Public ReadOnly Property Medikamente As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente)
                Get
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Medikamente), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente))
                End Get
            End Property

            Public ReadOnly Property TarifSetItem As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem)
                Get
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.TarifSetItem), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem))
                End Get
            End Property

            Public ReadOnly Property Labor01 As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor)
                Get
                    ' The cast target uses Labor as the element type. A cast to Labor01 here would
                    ' make TryCast return Nothing, because the item is registered with the Labor
                    ' type.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Labor01), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor))
                End Get
            End Property

            Public ReadOnly Property Labor01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01)
                Get
                    ' Looks up the Labor01Collection Entry; its element type Labor01 must match
                    ' the type registered for that Entry.
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Labor01Collection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01))
                End Get
            End Property

            Public ReadOnly Property Tarif01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.Tarif01Collection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property

            Public ReadOnly Property ReOffKopfCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.ReOffKopfCollection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property

            Public ReadOnly Property ReOffPosCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos)
                Get
                    Return TryCast(MyBase.GetItem(MWST.DetailsClass.PropertySetProperties.ReOffPosCollection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Holds the shared Entry objects, one per property, that link a property name string to
        ''' its stub and hooks. Friend keeps them inside this assembly. The entity's accessors,
        ''' PropertySet and the GetReferencedEntities stubs all use these same instances as keys.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Storage Entry arguments, in order: the name, the slot stub, the read-only check, the
            ''' validator, the implementation getter and setter, and the change hook. The name
            ''' string has to match the property name used elsewhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Entry("Bezeichnung", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), New Func(Of MWST, Boolean)(AddressOf _Bezeichnung_ComputeIsReadOnly), New Action(Of MWST, Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Bezeichnung_Validate), New Func(Of MWST.DetailsClass, String)(AddressOf _Bezeichnung_GetImplementationValue), New Action(Of MWST.DetailsClass, String)(AddressOf _Bezeichnung_SetImplementationValue), New Action(Of MWST)(AddressOf _Bezeichnung_OnValueChanged))
            ''' <summary>
            ''' Integer Entry built the same way. Every delegate type uses Integer, so it matches
            ''' the _Id slot and IImplementation.Id.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer).Entry("Id", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer).Data)(AddressOf _Id_Stub), New Func(Of MWST, Boolean)(AddressOf _Id_ComputeIsReadOnly), New Action(Of MWST, Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Id_Validate), New Func(Of MWST.DetailsClass, Integer)(AddressOf _Id_GetImplementationValue), New Action(Of MWST.DetailsClass, Integer)(AddressOf _Id_SetImplementationValue), New Action(Of MWST)(AddressOf _Id_OnValueChanged))
            ''' <summary>
            ''' Entry for the byte-array property. Its delegates take and return Byte() directly,
            ''' with no conversion between the slot and the backing object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()).Entry("RowVersion", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), New Func(Of MWST, Boolean)(AddressOf _RowVersion_ComputeIsReadOnly), New Action(Of MWST, Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _RowVersion_Validate), New Func(Of MWST.DetailsClass, Byte())(AddressOf _RowVersion_GetImplementationValue), New Action(Of MWST.DetailsClass, Byte())(AddressOf _RowVersion_SetImplementationValue), New Action(Of MWST)(AddressOf _RowVersion_OnValueChanged))
            ''' <summary>
            ''' Collection Entry arguments: the name, the slot stub, the typed GetReferencedEntities
            ''' function and the untyped GetEntityCollection function. Collections get no read-only,
            ''' validation or change hooks here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWSTDetail As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail).Entry("MWSTDetail", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data)(AddressOf _MWSTDetail_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.MWSTDetail))(AddressOf _MWSTDetail_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _MWSTDetail_GetEntityCollection))
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Medikamente As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente).Entry("Medikamente", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente).Data)(AddressOf _Medikamente_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Medikamente))(AddressOf _Medikamente_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _Medikamente_GetEntityCollection))
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifSetItem As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Entry("TarifSetItem", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data)(AddressOf _TarifSetItem_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.TarifSetItem))(AddressOf _TarifSetItem_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _TarifSetItem_GetEntityCollection))
            ''' <summary>
            ''' The Entry is named "Labor01" but its element type is Labor. This is the Entry used
            ''' by the Labor01 accessors and the _Labor01 slot.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor01 As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor).Entry("Labor01", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor).Data)(AddressOf _Labor01_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Labor))(AddressOf _Labor01_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _Labor01_GetEntityCollection))
            ''' <summary>
            ''' Named "Labor01Collection", with element type Labor01. Keep it distinct from the
            ''' Labor01 Entry above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01).Entry("Labor01Collection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01).Data)(AddressOf _Labor01Collection_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Labor01))(AddressOf _Labor01Collection_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _Labor01Collection_GetEntityCollection))
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarif01Collection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01).Entry("Tarif01Collection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01).Data)(AddressOf _Tarif01Collection_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Tarif01))(AddressOf _Tarif01Collection_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _Tarif01Collection_GetEntityCollection))
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopfCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry("ReOffKopfCollection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data)(AddressOf _ReOffKopfCollection_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.ReOffKopf))(AddressOf _ReOffKopfCollection_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _ReOffKopfCollection_GetEntityCollection))
            ''' <summary>
            ''' Last Entry created by the type initializer. After it, every property of the entity
            ''' has a registered Entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffPosCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos).Entry("ReOffPosCollection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data)(AddressOf _ReOffPosCollection_Stub), New Func(Of MWST.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.ReOffPos))(AddressOf _ReOffPosCollection_GetReferencedEntities), New Func(Of MWST.DetailsClass, System.Collections.IEnumerable)(AddressOf _ReOffPosCollection_GetEntityCollection))

            ''' <summary>
            ''' The class has no state of its own; all of its fields and methods are Shared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCode()> _
            Public Sub New()
            End Sub

            #Region "Primitive Properties"

            ''' <summary>
            ''' Hands the callback this instance's own _Bezeichnung slot together with the state
            ''' object sf. This lets the one shared Entry reach the slot of whichever DetailsClass
            ''' instance it is given.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, String).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Bezeichnung, sf)
            End Sub

            ''' <summary>
            ''' The result is False for every entity, so this hook never makes Bezeichnung
            ''' read-only.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As MWST) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Anything added to r here would be reported as a validation result for this entity.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As MWST, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
                ' No validation rules are specified for this property.
            End Sub

            ''' <summary>
            ''' Reads straight from the backing IImplementation object. There is no null check on
            ''' ImplementationEntity, so it must be set before the value is read.
            ''' </summary>
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As MWST.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function

            ''' <summary>
            ''' Writes the value to the backing object unchanged; empty strings and Nothing are not
            ''' treated specially here.
            ''' </summary>
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As MWST.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Bezeichnung = v
            End Sub

            ''' <summary>
            ''' Change hook for Bezeichnung. Its body is empty, so a change to it starts no
            ''' follow-up work in this class.
            ''' </summary>
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As MWST)
            End Sub

            ''' <summary>
            ''' Same stub shape as for Bezeichnung but for the Integer slot. The DetailsCallback
            ''' type argument must match the slot's Data type, or the AddressOf in the Id Entry
            ''' would not compile.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Integer).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Always False, so Id is never read-only through this hook, even after it has been set
            ''' once.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As MWST) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' No validation runs here, so a value of 0 or a negative Id is not reported as an
            ''' error by this class.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As MWST, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
                ' No validation rules are specified for this property.
            End Sub

            ''' <summary>
            ''' Returns the backing object's Id directly, with no caching in DetailsClass.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As MWST.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes the integer through to the backing object; for example, setting -5 stores -5
            ''' with no range check.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As MWST.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty change hook, so changing Id updates no related value in this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As MWST)
            End Sub

            ''' <summary>
            ''' Passes the _RowVersion slot to the callback the same way the other storage stubs
            ''' pass theirs.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of MWST, MWST.DetailsClass, Byte()).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so RowVersion is writable through the setter like the other stored
            ''' properties.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As MWST) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As MWST, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
                ' No validation rules are specified for this property.
            End Sub

            ''' <summary>
            ''' Returns whatever array the backing object holds, which may be Nothing.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As MWST.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Hands v to the backing object as it was received, with no length check or comparison
            ''' with the old value.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As MWST.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Empty change hook for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As MWST)
            End Sub

            #End Region

            #Region "Navigation Properties"

            ''' <summary>
            ''' Navigation stub that passes the _MWSTDetail collection slot to the callback, so the
            ''' Entry can reach this instance's collection data.
            ''' </summary>
            Private Shared Sub _MWSTDetail_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._MWSTDetail, sf)
            End Sub

            ''' <summary>
            ''' Typed counterpart of _MWSTDetail_GetEntityCollection. That method returns the raw
            ''' IEnumerable from ImplementationEntity, while this one returns IEnumerable(Of
            ''' MWSTDetail) built by the details base class.
            ''' </summary>
            Private Shared Function _MWSTDetail_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.MWSTDetail)
                ' The typed view goes through the shared MWSTDetail entry and this instance's
                ' _MWSTDetail field.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.MWSTDetail, Global.LightSwitchApplication.MWSTDetail.DetailsClass)(MWST.DetailsClass.PropertySetProperties.MWSTDetail, d._MWSTDetail)
            End Function

            ''' <summary>
            ''' Returns the untyped sequence exposed by the backing object; the Entry registers it
            ''' as the raw source for this relation.
            ''' </summary>
            Private Shared Function _MWSTDetail_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.MWSTDetail
            End Function

            ''' <summary>
            ''' Collection stub for Medikamente, the same shape as _MWSTDetail_Stub but bound to the
            ''' _Medikamente slot.
            ''' </summary>
            Private Shared Sub _Medikamente_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Medikamente).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Medikamente, sf)
            End Sub

            ''' <summary>
            ''' The second type argument is the target entity's own DetailsClass, so it must change
            ''' together with the element type if that type is renamed.
            ''' </summary>
            Private Shared Function _Medikamente_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Medikamente)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Medikamente, Global.LightSwitchApplication.Medikamente.DetailsClass)(MWST.DetailsClass.PropertySetProperties.Medikamente, d._Medikamente)
            End Function

            ''' <summary>
            ''' Untyped source for Medikamente. Its elements come from IImplementation.Medikamente,
            ''' which is only declared as IEnumerable.
            ''' </summary>
            Private Shared Function _Medikamente_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.Medikamente
            End Function

            ''' <summary>
            ''' Passes the _TarifSetItem slot, so the TarifSetItem Entry works on this instance's
            ''' data.
            ''' </summary>
            Private Shared Sub _TarifSetItem_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._TarifSetItem, sf)
            End Sub

            ''' <summary>
            ''' Builds the typed TarifSetItem sequence from the shared Entry and this instance's
            ''' slot.
            ''' </summary>
            Private Shared Function _TarifSetItem_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.TarifSetItem)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.TarifSetItem, Global.LightSwitchApplication.TarifSetItem.DetailsClass)(MWST.DetailsClass.PropertySetProperties.TarifSetItem, d._TarifSetItem)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.TarifSetItem as a plain IEnumerable, with no element
            ''' typing at this level.
            ''' </summary>
            Private Shared Function _TarifSetItem_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.TarifSetItem
            End Function

            ''' <summary>
            ''' Stub for the relation whose element type is Labor, despite the Labor01 in its name.
            ''' </summary>
            Private Shared Sub _Labor01_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Labor01, sf)
            End Sub

            ''' <summary>
            ''' Uses Labor and Labor.DetailsClass as type arguments, matching the Labor01 Entry and
            ''' the _Labor01 slot.
            ''' </summary>
            Private Shared Function _Labor01_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Labor)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Labor, Global.LightSwitchApplication.Labor.DetailsClass)(MWST.DetailsClass.PropertySetProperties.Labor01, d._Labor01)
            End Function

            ''' <summary>
            ''' Returns the backing object's Labor01 sequence; the Entry expects its elements to be
            ''' Labor entities.
            ''' </summary>
            Private Shared Function _Labor01_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.Labor01
            End Function

            ''' <summary>
            ''' Stub for the relation whose element type is Labor01.
            ''' </summary>
            Private Shared Sub _Labor01Collection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Labor01).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Labor01Collection, sf)
            End Sub

            ''' <summary>
            ''' Typed view using Labor01 and Labor01.DetailsClass, with the Labor01Collection Entry
            ''' as the key.
            ''' </summary>
            Private Shared Function _Labor01Collection_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Labor01)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Labor01, Global.LightSwitchApplication.Labor01.DetailsClass)(MWST.DetailsClass.PropertySetProperties.Labor01Collection, d._Labor01Collection)
            End Function

            ''' <summary>
            ''' Raw source for Labor01Collection, read from the backing object.
            ''' </summary>
            Private Shared Function _Labor01Collection_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.Labor01Collection
            End Function

            ''' <summary>
            ''' Passes the _Tarif01Collection slot to the callback.
            ''' </summary>
            Private Shared Sub _Tarif01Collection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.Tarif01).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._Tarif01Collection, sf)
            End Sub

            ''' <summary>
            ''' Typed Tarif01 sequence built from the shared Entry and this instance's slot.
            ''' </summary>
            Private Shared Function _Tarif01Collection_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Tarif01)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Tarif01, Global.LightSwitchApplication.Tarif01.DetailsClass)(MWST.DetailsClass.PropertySetProperties.Tarif01Collection, d._Tarif01Collection)
            End Function

            ''' <summary>
            ''' Untyped Tarif01Collection sequence from the backing object.
            ''' </summary>
            Private Shared Function _Tarif01Collection_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.Tarif01Collection
            End Function

            ''' <summary>
            ''' Passes the _ReOffKopfCollection slot to the callback.
            ''' </summary>
            Private Shared Sub _ReOffKopfCollection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._ReOffKopfCollection, sf)
            End Sub

            ''' <summary>
            ''' Typed ReOffKopf sequence. The type arguments must match those declared on the
            ''' ReOffKopfCollection Entry.
            ''' </summary>
            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.ReOffKopf)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffKopf, Global.LightSwitchApplication.ReOffKopf.DetailsClass)(MWST.DetailsClass.PropertySetProperties.ReOffKopfCollection, d._ReOffKopfCollection)
            End Function

            ''' <summary>
            ''' Raw ReOffKopfCollection sequence read from ImplementationEntity.
            ''' </summary>
            Private Shared Function _ReOffKopfCollection_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ReOffKopfCollection
            End Function

            ''' <summary>
            ''' Passes the _ReOffPosCollection slot to the callback. It is the last navigation stub
            ''' referenced by the PropertySetProperties entries.
            ''' </summary>
            Private Shared Sub _ReOffPosCollection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of MWST.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of MWST, MWST.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data), ByVal d As MWST.DetailsClass, ByVal sf As Object)
                Call c(d, d._ReOffPosCollection, sf)
            End Sub

            ''' <summary>
            ''' Typed ReOffPos sequence built from the ReOffPosCollection Entry and this instance's
            ''' slot.
            ''' </summary>
            Private Shared Function _ReOffPosCollection_GetReferencedEntities(ByVal d As MWST.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.ReOffPos)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffPos, Global.LightSwitchApplication.ReOffPos.DetailsClass)(MWST.DetailsClass.PropertySetProperties.ReOffPosCollection, d._ReOffPosCollection)
            End Function

            ''' <summary>
            ''' Untyped ReOffPosCollection sequence from the backing object, with no null check on
            ''' ImplementationEntity.
            ''' </summary>
            Private Shared Function _ReOffPosCollection_GetEntityCollection(ByVal d As MWST.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ReOffPosCollection
            End Function

            #End Region

        End Class

        ''' <summary>
        ''' Contract for the backing object behind ImplementationEntity. Within this class it is
        ''' reached only from the implementation getter, setter and GetEntityCollection stubs, and
        ''' it also inherits IEntityImplementation.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            #Region "Primitive Properties"

            ''' <summary>
            ''' Read-write text value. The _Bezeichnung_GetImplementationValue and
            ''' _Bezeichnung_SetImplementationValue stubs use it directly.
            ''' </summary>
            Property Bezeichnung As String

            ''' <summary>
            ''' Read-write integer. Any implementing object must accept every Integer value the Id
            ''' setter may pass through.
            ''' </summary>
            Property Id As Integer

            ''' <summary>
            ''' Read-write byte array used by the RowVersion stubs, declared with the same Byte()
            ''' type as the Entry.
            ''' </summary>
            Property RowVersion As Byte()

            #End Region

            #Region "Navigation Properties"

            ''' <summary>
            ''' Navigation members are read-only and only declared as IEnumerable. The element
            ''' typing comes from the DetailsClass GetReferencedEntities stubs, not from this
            ''' interface.
            ''' </summary>
            ReadOnly Property MWSTDetail As System.Collections.IEnumerable

            ReadOnly Property Medikamente As System.Collections.IEnumerable

            ReadOnly Property TarifSetItem As System.Collections.IEnumerable

            ''' <summary>
            ''' Untyped source for the Labor relation, read by _Labor01_GetEntityCollection.
            ''' </summary>
            ReadOnly Property Labor01 As System.Collections.IEnumerable

            ''' <summary>
            ''' Untyped source for the Labor01 relation, read by
            ''' _Labor01Collection_GetEntityCollection.
            ''' </summary>
            ReadOnly Property Labor01Collection As System.Collections.IEnumerable

            ReadOnly Property Tarif01Collection As System.Collections.IEnumerable

            ReadOnly Property ReOffKopfCollection As System.Collections.IEnumerable

            ''' <summary>
            ''' Untyped source for ReOffPos items; the last navigation member this contract
            ''' declares.
            ''' </summary>
            ReadOnly Property ReOffPosCollection As System.Collections.IEnumerable

            #End Region

        End Interface

    End Class

End Class
