Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Defines an entity with an integer Id, a RowVersion byte array, a Decimal Tp_Wert, a Date
''' Tp_Datum and a reference to one ModusLabor entity. Each public property forwards to a shared
''' EntityDetails GetValue or SetValue call, keyed by a static entry from PropertySetProperties, so
''' the entity holds no values in its own fields. Each entry bundles shared callbacks: a stub that
''' hands the framework the instance's Data slot in DetailsClass, read-only and validation hooks,
''' and a getter and setter that reach the stored value on the IImplementation object. The
''' constructor runs the base constructor before EntityDetails.Initialize, and the shared
''' constructor of DetailsClass registers the creation callbacks and touches the property entries.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class ModusLaborChild
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ModusLaborChild, ModusLaborChild.DetailsClass)
    
    ''' <summary>
    ''' The parameterless constructor builds an entity that is not yet attached to any entity set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains to the entity-set constructor with Nothing, so the two constructors share one
        ' initialization path.
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' This constructor is the one the creation callback in DetailsClass uses, passing the set the
    ''' new entity belongs to.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of ModusLaborChild))
        ' The base EntityObject must receive the set before the details are initialized, because
        ' Initialize works on an already constructed entity.
        MyBase.New(entitySet)
        ' Sets up the DetailsClass instance behind Me.Details. Every property accessor below
        ' depends on it, so no property can be read before this line has run.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Exposes the running application typed to this program's DataWorkspace. It is private, so
    ''' only code inside this class can reach it.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Reads the shared Application.Current rather than anything tied to this entity, so it
            ' returns the same object for every instance.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' Finds the workspace that owns this entity by walking from the entity's set to its data
    ''' service and then to that service's workspace.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' CType throws an InvalidCastException if the owning workspace is some other type.
            ' Because the path starts at Details.EntitySet, the result depends on which set the
            ' entity was built with.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' The integer key. Like every property here, it keeps no backing field and goes through
    ''' EntityDetails, using the matching entry in PropertySetProperties as the key.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' GetValue uses the Id entry to find this instance's Data slot through _Id_Stub and
            ' the stored value through _Id_GetImplementationValue.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).GetValue(Of Integer)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' SetValue goes through the same entry, so the value reaches the implementation object
            ' through _Id_SetImplementationValue rather than being assigned here.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).SetValue(Of Integer)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from normal IntelliSense listings by EditorBrowsableState.Advanced, but it is
    ''' otherwise an ordinary read/write property like the others.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' The array is passed through as returned by the implementation object. No copy is
            ' made in this class.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).GetValue(Of Byte())(Me, ModusLaborChild.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' The array reference goes through SetValue unchanged, and
            ' _RowVersion_SetImplementationValue stores it as is.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).SetValue(Of Byte())(Me, ModusLaborChild.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' A Decimal value. Its setter path applies no conversion or rounding in this class.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tp_Wert() As Decimal
        Get
            ' Reads through the Tp_Wert entry in the same way as the other storage properties.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).GetValue(Of Decimal)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Wert)
        End Get
        Set
            ' Writes through the Tp_Wert entry. Its validation hook is empty, so this class adds
            ' no range check.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).SetValue(Of Decimal)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Wert, value)
        End Set
    End Property
    
    ''' <summary>
    ''' A Date value. It is the only storage property whose implementation setter changes the value
    ''' before storing it.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tp_Datum() As Date
        Get
            ' Returns whatever _Tp_Datum_GetImplementationValue reads, which is the value after
            ' TruncateDate was applied when it was stored.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).GetValue(Of Date)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Datum)
        End Get
        Set
            ' A value written here passes through TruncateDate in
            ' _Tp_Datum_SetImplementationValue, so reading it back may not give exactly the Date
            ' that was assigned.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).SetValue(Of Date)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Datum, value)
        End Set
    End Property
    
    ''' <summary>
    ''' A navigation property to a single ModusLabor entity. It uses a reference entry, not a
    ''' storage entry, so reads and writes are mapped between entity wrappers and implementation
    ''' objects.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property ModusLabor() As Global.LightSwitchApplication.ModusLabor
        Get
            ' Resolution goes through _ModusLabor_GetImplementationValue, which turns the
            ' implementation's reference into a ModusLabor entity using the _ModusLabor Data slot.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusLabor)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor)
        End Get
        Set
            ' Assignment goes through _ModusLabor_SetImplementationValue, which hands the
            ' framework a lambda that writes the underlying reference.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).SetValue(Of Global.LightSwitchApplication.ModusLabor)(Me, ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the per-instance property state and the shared metadata for the entity. It is exposed
    ''' as the Details of the outer entity and is hidden from the editor.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass, ModusLaborChild.DetailsClass.IImplementation, ModusLaborChild.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ModusLaborChild, ModusLaborChild.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ModusLaborChild, ModusLaborChild.DetailsClass))
        
        ''' <summary>
        ''' Runs once per process, before the first use of DetailsClass, so the entity-level entry
        ''' exists before any instance is created.
        ''' </summary>
        Shared Sub New()
            ' Registers three shared callbacks: one that builds a new entity for a given set, one
            ' run after creation, and one that decides whether a save with errors is allowed.
            __ModusLaborChildEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).Entry(AddressOf __ModusLaborChild_CreateNew, AddressOf __ModusLaborChild_Created, AddressOf __ModusLaborChild_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties makes the runtime initialize that
            ' class. All five property entries are therefore built while DetailsClass initializes,
            ' not lazily later. The local variable itself is never used.
            Dim initializeEntry = ModusLaborChild.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Used by the framework to create an entity for a set. It routes through the public
        ''' constructor, so Initialize always runs.
        ''' </summary>
        Private Shared Function __ModusLaborChild_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.ModusLaborChild)) As LightSwitchApplication.ModusLaborChild
            ' The set passed in becomes the entity's set, and the DataWorkspace property later
            ' walks from it.
            Return New LightSwitchApplication.ModusLaborChild(es)
        End Function
        
        ''' <summary>
        ''' The post-creation callback does nothing, so a new entity starts with only the values the
        ''' framework assigns.
        ''' </summary>
        Private Shared Sub __ModusLaborChild_Created(ByVal e As LightSwitchApplication.ModusLaborChild)
        End Sub
        
        ''' <summary>
        ''' Decides, for a given entity, whether it may be saved while it has validation errors.
        ''' </summary>
        Private Shared Function __ModusLaborChild_AllowSaveWithErrors(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
            ' The answer is fixed at False, whatever the state of the entity.
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' An empty public constructor, so the framework can create the details object without
        ''' passing any arguments.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows the base Commands with the concrete EntityCommandSet type for this entity. It
        ''' returns the same object as the base property.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ModusLaborChild, ModusLaborChild.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the base Methods the same way. It adds no behavior and only narrows the declared
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ModusLaborChild, ModusLaborChild.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Gives callers the typed PropertySet, so they can reach each property by name instead of
        ''' by entry.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As ModusLaborChild.DetailsClass.PropertySet
            Get
                ' Returns the base property's object under the narrower PropertySet type.
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Gives typed, named access to the property objects that the framework creates for each
        ''' entity instance.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of ModusLaborChild, ModusLaborChild.DetailsClass)
            
            ''' <summary>
            ''' An empty constructor, so the framework can create the property set without
            ''' arguments.
            ''' </summary>
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Looks up the Id property object by its shared entry.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing if the item found is not a storage property of
                    ' Integer, so callers must be ready for Nothing rather than an exception.
                    Return TryCast(MyBase.GetItem(ModusLaborChild.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte())
                Get
                    ' The same lookup pattern as Id, typed for a Byte array.
                    Return TryCast(MyBase.GetItem(ModusLaborChild.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Tp_Wert() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal)
                Get
                    ' The same lookup pattern, typed for Decimal.
                    Return TryCast(MyBase.GetItem(ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Wert), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal))
                End Get
            End Property
            
            Public ReadOnly Property Tp_Datum() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date)
                Get
                    ' The same lookup pattern, typed for Date.
                    Return TryCast(MyBase.GetItem(ModusLaborChild.DetailsClass.PropertySetProperties.Tp_Datum), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date))
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike the others, this returns a reference property object, because ModusLabor is a
            ''' navigation to another entity.
            ''' </summary>
            Public ReadOnly Property ModusLabor() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor)
                Get
                    ' The cast target is EntityReferenceProperty. Casting to a storage property
                    ' type would always yield Nothing here.
                    Return TryCast(MyBase.GetItem(ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Holds one shared entry per property, each wiring a name to its set of callbacks. Friend
        ''' scope keeps the entries inside this assembly.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' The name string passed to an entry must match the property it describes. The
            ''' callbacks are bound in a fixed order: stub, read-only check, validate, get, set,
            ''' then change notification.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' The RowVersion entry follows the same callback order as Id.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' The Tp_Wert entry follows the same callback order.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal).Entry("Tp_Wert", AddressOf _Tp_Wert_Stub, AddressOf _Tp_Wert_ComputeIsReadOnly, AddressOf _Tp_Wert_Validate, AddressOf _Tp_Wert_GetImplementationValue, AddressOf _Tp_Wert_SetImplementationValue, AddressOf _Tp_Wert_OnValueChanged)
            
            ''' <summary>
            ''' The Tp_Datum entry is wired the same way, and its set callback is the one that
            ''' truncates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Datum As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date).Entry("Tp_Datum", AddressOf _Tp_Datum_Stub, AddressOf _Tp_Datum_ComputeIsReadOnly, AddressOf _Tp_Datum_Validate, AddressOf _Tp_Datum_GetImplementationValue, AddressOf _Tp_Datum_SetImplementationValue, AddressOf _Tp_Datum_OnValueChanged)
            
            ''' <summary>
            ''' A reference entry takes nine callbacks in this order: stub, read-only check,
            ''' validate, core get, typed get, set, refresh, then change notification.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusLabor As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor).Entry("ModusLabor", AddressOf _ModusLabor_Stub, AddressOf _ModusLabor_ComputeIsReadOnly, AddressOf _ModusLabor_Validate, AddressOf _ModusLabor_GetCoreImplementationValue, AddressOf _ModusLabor_GetImplementationValue, AddressOf _ModusLabor_SetImplementationValue, AddressOf _ModusLabor_Refresh, AddressOf _ModusLabor_OnValueChanged)
            
            ''' <summary>
            ''' An empty constructor. All members of this class are shared, so creating an instance
            ''' serves no purpose here.
            ''' </summary>
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Lets the framework reach this instance's private _Id Data slot. It passes the slot
            ''' to the callback along with the details object and the caller's extra argument.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusLaborChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer).Data), ByVal d As ModusLaborChild.DetailsClass, ByVal sf As Object)
                ' The Data field is passed to the callback rather than returned, so the framework
                ' can work on it where it lives inside d.
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Id is never reported as read-only by this hook, whatever the entity's state.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' An empty validation hook, so Id adds no errors of its own to the results builder r.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.ModusLaborChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' The stored value lives on ImplementationEntity, the IImplementation object behind
            ''' the details.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes straight to the implementation with no conversion.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As ModusLaborChild.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' No action is taken when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.ModusLaborChild)
            End Sub
            
            ''' <summary>
            ''' Hands the framework the _RowVersion Data slot in the same way as _Id_Stub.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusLaborChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte()).Data), ByVal d As ModusLaborChild.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' RowVersion is never reported as read-only by this hook.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' An empty validation hook for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.ModusLaborChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the implementation's array reference directly.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Stores the array reference directly on the implementation.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As ModusLaborChild.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            ''' <summary>
            ''' No action is taken when RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.ModusLaborChild)
            End Sub
            
            ''' <summary>
            ''' Hands the framework the _Tp_Wert Data slot.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusLaborChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal).Data), ByVal d As ModusLaborChild.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Wert, sf)
            End Sub
            
            ''' <summary>
            ''' Tp_Wert is never reported as read-only by this hook.
            ''' </summary>
            Private Shared Function _Tp_Wert_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' An empty validation hook, so any Decimal value passes this level.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Validate(ByVal e As LightSwitchApplication.ModusLaborChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads the Decimal from the implementation unchanged.
            ''' </summary>
            Private Shared Function _Tp_Wert_GetImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Decimal
                Return d.ImplementationEntity.Tp_Wert
            End Function
            
            ''' <summary>
            ''' Stores the Decimal on the implementation unchanged.
            ''' </summary>
            Private Shared Sub _Tp_Wert_SetImplementationValue(ByVal d As ModusLaborChild.DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.Tp_Wert = v
            End Sub
            
            ''' <summary>
            ''' No action is taken when Tp_Wert changes.
            ''' </summary>
            Private Shared Sub _Tp_Wert_OnValueChanged(ByVal e As LightSwitchApplication.ModusLaborChild)
            End Sub
            
            ''' <summary>
            ''' Hands the framework the _Tp_Datum Data slot.
            ''' </summary>
            Private Shared Sub _Tp_Datum_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusLaborChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date).Data), ByVal d As ModusLaborChild.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Datum, sf)
            End Sub
            
            ''' <summary>
            ''' Tp_Datum is never reported as read-only by this hook.
            ''' </summary>
            Private Shared Function _Tp_Datum_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' An empty validation hook for Tp_Datum.
            ''' </summary>
            Private Shared Sub _Tp_Datum_Validate(ByVal e As LightSwitchApplication.ModusLaborChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads back what the setter stored, which is the value after TruncateDate.
            ''' </summary>
            Private Shared Function _Tp_Datum_GetImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Date
                Return d.ImplementationEntity.Tp_Datum
            End Function
            
            ''' <summary>
            ''' This is the only setter here that alters its input before storing it.
            ''' </summary>
            Private Shared Sub _Tp_Datum_SetImplementationValue(ByVal d As ModusLaborChild.DetailsClass, ByVal v As Date)
                ' The value goes through the framework's TruncateDate for this entity type before
                ' it is written, so every stored Tp_Datum has passed through that call.
                d.ImplementationEntity.Tp_Datum = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).TruncateDate(v)
            End Sub
            
            ''' <summary>
            ''' No action is taken when Tp_Datum changes.
            ''' </summary>
            Private Shared Sub _Tp_Datum_OnValueChanged(ByVal e As LightSwitchApplication.ModusLaborChild)
            End Sub
            
            ''' <summary>
            ''' Hands the framework the _ModusLabor reference Data slot, which the typed get, set
            ''' and refresh callbacks also use.
            ''' </summary>
            Private Shared Sub _ModusLabor_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ModusLaborChild.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor).Data), ByVal d As ModusLaborChild.DetailsClass, ByVal sf As Object)
                c(d, d._ModusLabor, sf)
            End Sub
            
            ''' <summary>
            ''' The reference is never reported as read-only by this hook.
            ''' </summary>
            Private Shared Function _ModusLabor_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ModusLaborChild) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' An empty validation hook, so a missing ModusLabor adds no error here.
            ''' </summary>
            Private Shared Sub _ModusLabor_Validate(ByVal e As LightSwitchApplication.ModusLaborChild, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the raw implementation object, untyped as IEntityImplementation, which
            ''' matches the type the IImplementation interface declares for ModusLabor.
            ''' </summary>
            Private Shared Function _ModusLabor_GetCoreImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.ModusLabor
            End Function
            
            ''' <summary>
            ''' Turns the raw implementation reference into a ModusLabor entity, using the
            ''' _ModusLabor slot, through the framework's GetImplementationValue.
            ''' </summary>
            Private Shared Function _ModusLabor_GetImplementationValue(ByVal d As ModusLaborChild.DetailsClass) As Global.LightSwitchApplication.ModusLabor
                ' The generic arguments name both the target entity and its DetailsClass, so the
                ' framework can reach the target's details while mapping.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.ModusLabor, Global.LightSwitchApplication.ModusLabor.DetailsClass)(ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor, d._ModusLabor)
            End Function
            
            ''' <summary>
            ''' Assigning a ModusLabor entity is delegated to the framework, which updates the
            ''' _ModusLabor slot and the underlying reference.
            ''' </summary>
            Private Shared Sub _ModusLabor_SetImplementationValue(ByVal d As ModusLaborChild.DetailsClass, ByVal v As Global.LightSwitchApplication.ModusLabor)
                ' The lambda is the only code that writes the implementation's ModusLabor. The
                ' framework calls it with the implementation object i and the value ev it derives
                ' from v.
                d.SetImplementationValue(Of Global.LightSwitchApplication.ModusLabor, Global.LightSwitchApplication.ModusLabor.DetailsClass)(ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor, d._ModusLabor, Sub(i, ev) i.ModusLabor = ev, v)
            End Sub
            
            ''' <summary>
            ''' Asks the framework to refresh the navigation property, using the entry and the
            ''' _ModusLabor slot.
            ''' </summary>
            Private Shared Sub _ModusLabor_Refresh(ByVal d As ModusLaborChild.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.ModusLabor)(ModusLaborChild.DetailsClass.PropertySetProperties.ModusLabor, d._ModusLabor)
            End Sub
            
            ''' <summary>
            ''' No action is taken when the reference changes.
            ''' </summary>
            Private Shared Sub _ModusLabor_OnValueChanged(ByVal e As LightSwitchApplication.ModusLaborChild)
            End Sub
        End Class
        
        ''' <summary>
        ''' Set exactly once, by the shared constructor of DetailsClass, and read-only after that.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ModusLaborChildEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ModusLaborChild, ModusLaborChild.DetailsClass).Entry
        
        ''' <summary>
        ''' The contract for the object that actually stores the values. The property callbacks
        ''' reach it through ImplementationEntity.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' The getter and setter callbacks for Id read and write this member directly.
            ''' </summary>
            Property Id() As Integer
            
            ''' <summary>
            ''' The Byte array is exchanged by reference through this member.
            ''' </summary>
            Property RowVersion() As Byte()
            
            ''' <summary>
            ''' Stores Tp_Wert exactly as the setter callback passes it.
            ''' </summary>
            Property Tp_Wert() As Decimal
            
            ''' <summary>
            ''' Receives only values that have already passed through TruncateDate.
            ''' </summary>
            Property Tp_Datum() As Date
            
            ''' <summary>
            ''' Declared as IEntityImplementation rather than ModusLabor, so the reference callbacks
            ''' must map between the two types.
            ''' </summary>
            Property ModusLabor() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        ''' <summary>
        ''' The per-instance Data slot for Id. The framework reaches it only through _Id_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' The per-instance Data slot for RowVersion, reached through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' The per-instance Data slot for Tp_Wert, reached through _Tp_Wert_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Decimal).Data
        
        ''' <summary>
        ''' The per-instance Data slot for Tp_Datum, reached through _Tp_Datum_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Datum As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Date).Data
        
        ''' <summary>
        ''' The per-instance reference Data for ModusLabor, shared by the stub and by the typed get,
        ''' set and refresh callbacks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModusLabor As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ModusLaborChild, ModusLaborChild.DetailsClass, Global.LightSwitchApplication.ModusLabor).Data
    End Class
End Class
