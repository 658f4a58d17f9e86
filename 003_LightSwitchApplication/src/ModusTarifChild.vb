Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Entity type whose public properties keep no values of their own. Each accessor hands a shared
''' descriptor from DetailsClass.PropertySetProperties to the EntityDetails helpers, and those
''' helpers reach the per-instance data through the descriptor's delegates.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class ModusTarifChild
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ModusTarifChild, ModusTarifChild.DetailsClass)
    
    ''' <summary>
    ''' Parameterless constructor for building an entity outside any entity set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains to the entity-set constructor with Nothing, so that the EntityDetails Initialize
        ' step runs on both construction paths and is written in only one place.
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' Constructor that attaches the new entity to the given entity set;
    ''' __ModusTarifChild_CreateNew below calls it this way.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of ModusTarifChild))
        ' The base entity must be built before Initialize runs, because Initialize works on this
        ' finished instance.
        MyBase.New(entitySet)
        ' Sets up the details object for this instance, which the property accessors below rely
        ' on. Any entity built without this call would have no details for GetValue and SetValue
        ' to use.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Gives the entity code access to the running application, typed to this program's
    ''' DataWorkspace.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Reads the shared current application rather than anything held on this entity, so
            ' every instance gets the same object.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' The data workspace that owns this entity, found through the entity's own set instead of
    ''' through the application.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from the entity's set to its data service and then to that service's
            ' workspace. CType throws InvalidCastException if that workspace is not this program's
            ' DataWorkspace type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' Integer key of the row. Like every property here, it reads and writes only through
    ''' EntityDetails and the Id descriptor, so change tracking and validation stay in the path.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' GetValue finds the per-instance slot through the descriptor's stub delegate
            ' (_Id_Stub), which picks the _Id field of DetailsClass.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).GetValue(Of Integer)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' SetValue is given the same descriptor as the getter. Pairing a getter and a setter
            ' with different descriptors would read one property and write another.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).SetValue(Of Integer)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Byte-array row stamp, hidden from normal IntelliSense through EditorBrowsableState.Advanced.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' Returns the stored array as GetValue hands it over. Nothing here copies it.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).GetValue(Of Byte())(Me, ModusTarifChild.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' Writes the stamp through the RowVersion descriptor. _RowVersion_Validate is empty,
            ' so nothing in this class checks a null or empty array.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).SetValue(Of Byte())(Me, ModusTarifChild.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal value of the row. Its Validate delegate adds no result, so zero, negative or very
    ''' large values all pass this class's own checks.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tp_Wert() As Decimal
        Get
            ' Reads through the Tp_Wert descriptor, which resolves to the _Tp_Wert data field.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).GetValue(Of Decimal)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Tp_Wert)
        End Get
        Set
            ' Writes through the Tp_Wert descriptor; its SetImplementationValue delegate stores
            ' the value unchanged.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).SetValue(Of Decimal)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Tp_Wert, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Date property. Unlike the other stored properties, its write path changes the value before
    ''' storing it (see _Gueltig_ab_SetImplementationValue).
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Gueltig_ab() As Date
        Get
            ' Reads back the value as stored, which is the value after the TruncateDate step in
            ' the setter delegate, not necessarily what was assigned.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).GetValue(Of Date)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Gueltig_ab)
        End Get
        Set
            ' Passes the value to SetValue unchanged. The descriptor's implementation setter does
            ' the TruncateDate conversion further down the chain.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).SetValue(Of Date)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.Gueltig_ab, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Link to the parent ModusTarif entity. Its descriptor is an EntityReferenceProperty entry
    ''' rather than a storage entry, so reading it resolves a wrapper entity and does not return a
    ''' raw stored value.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property ModusTarif() As Global.LightSwitchApplication.ModusTarif
        Get
            ' Returns the typed ModusTarif wrapper that _ModusTarif_GetImplementationValue
            ' resolves through the _ModusTarif field.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusTarif)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif)
        End Get
        Set
            ' Assigning here ends in _ModusTarif_SetImplementationValue, which updates the link on
            ' the implementation entity and the _ModusTarif cache together.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).SetValue(Of Global.LightSwitchApplication.ModusTarif)(Me, ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Per-entity details: the shared entry, the typed property set, the descriptor table and the
    ''' per-instance data fields that the entity's accessors rely on.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass, ModusTarifChild.DetailsClass.IImplementation, ModusTarifChild.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ModusTarifChild, ModusTarifChild.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ModusTarifChild, ModusTarifChild.DetailsClass))
        
        ''' <summary>
        ''' Runs once per type, before any shared member of DetailsClass is used, and builds the
        ''' entity entry that the framework uses to create and check instances.
        ''' </summary>
        Shared Sub New()
            ' The entry bundles three hooks: a factory for new instances tied to an entity set, a
            ' hook called after creation, and a test that decides whether a save may go ahead with
            ' errors.
            __ModusTarifChildEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).Entry(AddressOf __ModusTarifChild_CreateNew, AddressOf __ModusTarifChild_Created, AddressOf __ModusTarifChild_AllowSaveWithErrors)
            ' Reading one descriptor forces PropertySetProperties to initialize its shared fields
            ' now, so all five descriptors exist once DetailsClass is ready. The local variable
            ' itself is never used.
            Dim initializeEntry = ModusTarifChild.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Factory held by the entry. It always builds a new entity bound to the given set, through
        ''' the entity-set constructor, so Initialize runs for it.
        ''' </summary>
        Private Shared Function __ModusTarifChild_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.ModusTarifChild)) As LightSwitchApplication.ModusTarifChild
            Return New LightSwitchApplication.ModusTarifChild(es)
        End Function
        
        ''' <summary>
        ''' Called by the entry after creation; it is empty, so new instances start with the default
        ''' value of each property type, for example Id 0 and Tp_Wert 0.
        ''' </summary>
        Private Shared Sub __ModusTarifChild_Created(ByVal e As LightSwitchApplication.ModusTarifChild)
        End Sub
        
        ''' <summary>
        ''' Decides whether an entity with validation errors may be saved anyway.
        ''' </summary>
        Private Shared Function __ModusTarifChild_AllowSaveWithErrors(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
            ' Fixed at False for every instance, so this hook never allows a save while errors are
            ' present.
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' Public parameterless constructor; it does no setup of its own.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows exposes the base command set under its concrete generic type. The narrower type
        ''' applies only when the member is reached through DetailsClass.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ModusTarifChild, ModusTarifChild.DetailsClass)
            Get
                ' Returns the base object itself, so both views share one command set.
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Same Shadows pattern as Commands, for the entity's method set.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ModusTarifChild, ModusTarifChild.DetailsClass)
            Get
                ' Returns the base method set unchanged.
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access to this instance's PropertySet, so callers can reach the per-property
        ''' objects such as Properties.Gueltig_ab.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As ModusTarifChild.DetailsClass.PropertySet
            Get
                ' Hands back the base property collection without creating a new one.
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Per-instance collection of property objects, one typed getter per entity property.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of ModusTarifChild, ModusTarifChild.DetailsClass)
            
            ''' <summary>
            ''' Empty constructor; the base set supplies the items that the getters look up.
            ''' </summary>
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Looks up the Id item by its shared descriptor. The descriptor object is the key, so
            ''' it must be the same instance that PropertySetProperties holds.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing if the stored item is not an
                    ' Integer storage property, so a wrong descriptor shows up later as a null
                    ' reference.
                    Return TryCast(MyBase.GetItem(ModusTarifChild.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed item for RowVersion, looked up by its descriptor.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte())
                Get
                    ' Same lookup-and-TryCast pattern as Id, typed to Byte().
                    Return TryCast(MyBase.GetItem(ModusTarifChild.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte()))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed item for Tp_Wert.
            ''' </summary>
            Public ReadOnly Property Tp_Wert() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal)
                Get
                    ' Lookup typed to Decimal; it gives Nothing on a type mismatch.
                    Return TryCast(MyBase.GetItem(ModusTarifChild.DetailsClass.PropertySetProperties.Tp_Wert), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed item for Gueltig_ab.
            ''' </summary>
            Public ReadOnly Property Gueltig_ab() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date)
                Get
                    ' Lookup typed to Date; it gives Nothing on a type mismatch.
                    Return TryCast(MyBase.GetItem(ModusTarifChild.DetailsClass.PropertySetProperties.Gueltig_ab), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed item for the ModusTarif link. It is an EntityReferenceProperty, not a storage
            ''' property, to match its descriptor.
            ''' </summary>
            Public ReadOnly Property ModusTarif() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif)
                Get
                    ' The cast target must stay a reference property type; a storage type here
                    ' would always produce Nothing.
                    Return TryCast(MyBase.GetItem(ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Table of shared descriptors, one per property. Each entry binds a name to the delegates
        ''' that carry out that property's behavior.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Id descriptor. The string name and the six delegates must all belong to Id, because
            ''' the framework calls them whenever Id is read, written, checked or changed.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' RowVersion descriptor, with the same six-delegate shape as Id.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Tp_Wert descriptor, with the same six-delegate shape.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal).Entry("Tp_Wert", AddressOf _Tp_Wert_Stub, AddressOf _Tp_Wert_ComputeIsReadOnly, AddressOf _Tp_Wert_Validate, AddressOf _Tp_Wert_GetImplementationValue, AddressOf _Tp_Wert_SetImplementationValue, AddressOf _Tp_Wert_OnValueChanged)
            
            ''' <summary>
            ''' Gueltig_ab descriptor. Its set delegate is the only storage setter here that alters
            ''' the value.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Gueltig_ab As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date).Entry("Gueltig_ab", AddressOf _Gueltig_ab_Stub, AddressOf _Gueltig_ab_ComputeIsReadOnly, AddressOf _Gueltig_ab_Validate, AddressOf _Gueltig_ab_GetImplementationValue, AddressOf _Gueltig_ab_SetImplementationValue, AddressOf _Gueltig_ab_OnValueChanged)
            
            ''' <summary>
            ''' Reference descriptor with nine delegates: besides the storage set, it adds a raw
            ''' core getter and a refresh, and its getter and setter go through the details base
            ''' class.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusTarif As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif).Entry("ModusTarif", AddressOf _ModusTarif_Stub, AddressOf _ModusTarif_ComputeIsReadOnly, AddressOf _ModusTarif_Validate, AddressOf _ModusTarif_GetCoreImplementationValue, AddressOf _ModusTarif_GetImplementationValue, AddressOf _ModusTarif_SetImplementationValue, AddressOf _ModusTarif_Refresh, AddressOf _ModusTarif_OnValueChanged)
            
            ''' <summary>
            ''' Marked DebuggerNonUserCode; it holds no per-instance state.
            ''' </summary>
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Hands this instance's own _Id data field to the framework callback, passing the
            ''' state object through unchanged. Naming any other field here would redirect Id to
            ''' that field.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusTarifChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer).Data), ByVal d As ModusTarifChild.DetailsClass, ByVal sf As Object)
                ' The callback, not the stub, does the work; the stub only picks the field.
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only rule for Id.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
                ' Fixed at False, so Id is never made read-only by this rule.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to the results, so Id has no entity-level check here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.ModusTarifChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads from the implementation entity exposed through IImplementation.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Integer
                ' Returns the stored value directly, with no conversion.
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes Id to the implementation entity.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As ModusTarifChild.DetailsClass, ByVal v As Integer)
                ' Stores the value unchanged.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty; a change to Id triggers no follow-up work.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.ModusTarifChild)
            End Sub
            
            ''' <summary>
            ''' Stub for RowVersion; it picks the _RowVersion field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusTarifChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte()).Data), ByVal d As ModusTarifChild.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only rule for RowVersion.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
                ' Always False for RowVersion too.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No check on the row stamp.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.ModusTarifChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the array the implementation entity holds.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Stores the array that was given.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As ModusTarifChild.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.ModusTarifChild)
            End Sub
            
            ''' <summary>
            ''' Stub for Tp_Wert; it picks the _Tp_Wert field.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusTarifChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal).Data), ByVal d As ModusTarifChild.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Wert, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only rule for Tp_Wert.
            ''' </summary>
            Private Shared Function _Tp_Wert_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
                ' Always False.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No range or sign check; any Decimal is accepted at this level.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Validate(ByVal e As LightSwitchApplication.ModusTarifChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the stored Decimal as it is.
            ''' </summary>
            Private Shared Function _Tp_Wert_GetImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Decimal
                Return d.ImplementationEntity.Tp_Wert
            End Function
            
            ''' <summary>
            ''' Stores the Decimal unchanged.
            ''' </summary>
            Private Shared Sub _Tp_Wert_SetImplementationValue(ByVal d As ModusTarifChild.DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.Tp_Wert = v
            End Sub
            
            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _Tp_Wert_OnValueChanged(ByVal e As LightSwitchApplication.ModusTarifChild)
            End Sub
            
            ''' <summary>
            ''' Stub for Gueltig_ab; it picks the _Gueltig_ab field.
            ''' </summary>
            Private Shared Sub _Gueltig_ab_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusTarifChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date).Data), ByVal d As ModusTarifChild.DetailsClass, ByVal sf As Object)
                c(d, d._Gueltig_ab, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only rule for Gueltig_ab.
            ''' </summary>
            Private Shared Function _Gueltig_ab_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
                ' Always False.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No check on the date here.
            ''' </summary>
            Private Shared Sub _Gueltig_ab_Validate(ByVal e As LightSwitchApplication.ModusTarifChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the stored date, which has already passed through TruncateDate.
            ''' </summary>
            Private Shared Function _Gueltig_ab_GetImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Date
                Return d.ImplementationEntity.Gueltig_ab
            End Function
            
            ''' <summary>
            ''' The only setter in this table that transforms its input before storing it.
            ''' </summary>
            Private Shared Sub _Gueltig_ab_SetImplementationValue(ByVal d As ModusTarifChild.DetailsClass, ByVal v As Date)
                ' The value goes through BusinessDetails.TruncateDate first, so a value read back
                ' can differ from the one assigned. Copying this line to another property would
                ' change that property's stored values too.
                d.ImplementationEntity.Gueltig_ab = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _Gueltig_ab_OnValueChanged(ByVal e As LightSwitchApplication.ModusTarifChild)
            End Sub
            
            ''' <summary>
            ''' Stub for the link; it picks the _ModusTarif reference data field.
            ''' </summary>
            Private Shared Sub _ModusTarif_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusTarifChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif).Data), ByVal d As ModusTarifChild.DetailsClass, ByVal sf As Object)
                c(d, d._ModusTarif, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only rule for the link.
            ''' </summary>
            Private Shared Function _ModusTarif_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusTarifChild) As System.Boolean
                ' Always False, so the parent link stays editable.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No check here; a null link is not rejected by this rule.
            ''' </summary>
            Private Shared Sub _ModusTarif_Validate(ByVal e As LightSwitchApplication.ModusTarifChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Raw view of the link, typed only as IEntityImplementation, for callers below the
            ''' ModusTarif wrapper.
            ''' </summary>
            Private Shared Function _ModusTarif_GetCoreImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the implementation-level link with no wrapping.
                Return d.ImplementationEntity.ModusTarif
            End Function
            
            ''' <summary>
            ''' Typed view of the link.
            ''' </summary>
            Private Shared Function _ModusTarif_GetImplementationValue(ByVal d As ModusTarifChild.DetailsClass) As Global.LightSwitchApplication.ModusTarif
                ' Lets the base class turn the stored link into a ModusTarif wrapper, using the
                ' descriptor and the _ModusTarif field, which must belong to the same property.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.ModusTarif, Global.LightSwitchApplication.ModusTarif.DetailsClass)(ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif, d._ModusTarif)
            End Function
            
            ''' <summary>
            ''' Sets the link through the base class, so the cached wrapper in _ModusTarif and the
            ''' stored link change in one call.
            ''' </summary>
            Private Shared Sub _ModusTarif_SetImplementationValue(ByVal d As ModusTarifChild.DetailsClass, ByVal v As Global.LightSwitchApplication.ModusTarif)
                ' The lambda is how the base class writes the link onto the implementation entity
                ' i. It must assign ModusTarif, the link named by the descriptor and field before
                ' it.
                d.SetImplementationValue(Of Global.LightSwitchApplication.ModusTarif, Global.LightSwitchApplication.ModusTarif.DetailsClass)(ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif, d._ModusTarif, Sub(i, ev) i.ModusTarif = ev, v)
            End Sub
            
            ''' <summary>
            ''' Reloads the navigation value for the link.
            ''' </summary>
            Private Shared Sub _ModusTarif_Refresh(ByVal d As ModusTarifChild.DetailsClass)
                ' Uses the same descriptor and field pair as the getter and setter, so all three
                ' stay bound to one property.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.ModusTarif)(ModusTarifChild.DetailsClass.PropertySetProperties.ModusTarif, d._ModusTarif)
            End Sub
            
            ''' <summary>
            ''' Empty change hook for the link.
            ''' </summary>
            Private Shared Sub _ModusTarif_OnValueChanged(ByVal e As LightSwitchApplication.ModusTarifChild)
            End Sub
        End Class
        
        ''' <summary>
        ''' Entry built once in the shared constructor. ReadOnly still allows that single assignment
        ''' there.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ModusTarifChildEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusTarifChild, ModusTarifChild.DetailsClass).Entry
        
        ''' <summary>
        ''' Members the implementation entity must expose. Each GetImplementationValue and
        ''' SetImplementationValue delegate above reads or writes exactly one of them.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Backs the Id descriptor.
            ''' </summary>
            Property Id() As Integer
            
            ''' <summary>
            ''' Backs the RowVersion descriptor.
            ''' </summary>
            Property RowVersion() As Byte()
            
            ''' <summary>
            ''' Backs the Tp_Wert descriptor.
            ''' </summary>
            Property Tp_Wert() As Decimal
            
            ''' <summary>
            ''' Receives dates only after the TruncateDate step.
            ''' </summary>
            Property Gueltig_ab() As Date
            
            ''' <summary>
            ''' Typed as IEntityImplementation, not ModusTarif, which is why the raw core getter and
            ''' the setter lambda deal with the implementation type.
            ''' </summary>
            Property ModusTarif() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        ''' <summary>
        ''' Per-instance data slot for Id, reached only through _Id_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Per-instance data slot for RowVersion, reached through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' Per-instance data slot for Tp_Wert, reached through _Tp_Wert_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Decimal).Data
        
        ''' <summary>
        ''' Per-instance data slot for Gueltig_ab, reached through _Gueltig_ab_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Gueltig_ab As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Date).Data
        
        ''' <summary>
        ''' Reference data for the link, shared by the stub, the getter, the setter and the refresh;
        ''' all four must name this field.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModusTarif As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusTarifChild, ModusTarifChild.DetailsClass, Global.LightSwitchApplication.ModusTarif).Data
    End Class
End Class
