Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Entity class whose public properties hold no values of their own. Each getter and setter passes
''' the call to the shared EntityDetails helper, together with the matching static entry from
''' DetailsClass.PropertySetProperties. The helper then finds this instance's Data field for that
''' property through the entry's callbacks. Adding a property therefore takes five coordinated
''' parts: a wrapper here, an entry, a set of callbacks, a Data field and an IImplementation member.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class LaborChildSetItem
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of LaborChildSetItem, LaborChildSetItem.DetailsClass)
    
    ''' <summary>
    ''' Parameterless constructor for callers that have no entity set at hand; it forwards Nothing
    ''' as the set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains to the set-taking constructor, so both construction paths run the same Initialize
        ' call.
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' Main constructor; the entity-set factory in DetailsClass calls it with the set that is
    ''' creating the entity.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of LaborChildSetItem))
        ' The base EntityObject constructor runs first, so the base part of the object exists
        ' before the details are initialized for it.
        MyBase.New(entitySet)
        ' Initializes the details for this instance, which the property wrappers rely on. A
        ' property getter or setter called before this line has completed would have no
        ' initialized details to read or write.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Returns the shared Application.Current instance rather than anything tied to this entity.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Every entity of this type gets the same application object, whatever entity set it
            ' belongs to.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' Finds the workspace that owns this entity by walking from the entity to its entity set, then
    ''' to that set's data service, then to the service's workspace.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' CType throws InvalidCastException if the owning workspace is not
            ' LightSwitchApplication.DataWorkspace. Each hop reads Details, so the chain only
            ' makes sense for an entity that belongs to a set.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' Integer key property. Both accessors pass through the helper with the Id entry, so the Id
    ''' callbacks apply to every read and write.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' Reads through the static Id entry. Passing a different entry here would read another
            ' property's Data field for this instance.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of Integer)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' Writes through the same entry. The helper decides, using the entry's callbacks,
            ' whether the value reaches the backing implementation.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of Integer)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Byte array property, hidden from IntelliSense below the Advanced level by EditorBrowsable.
    ''' It is read and written through the RowVersion entry like the other storage properties.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' Returns whatever array the helper yields. Whether it is a copy is decided by the
            ' helper, not by this wrapper.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of Byte())(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' Stores the given array through the RowVersion entry; Nothing is passed on as is.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of Byte())(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through the Erfassungscode entry. Its ComputeIsReadOnly and Validate
    ''' callbacks below put no limits on it.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            ' Reads through the Erfassungscode entry; the result may be Nothing, because nothing
            ' here supplies a default.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            ' Writes through the Erfassungscode entry. Empty and Nothing strings are not checked
            ' anywhere in this class.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through the Laborcode entry, with the same empty validation as the
    ''' other strings.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Laborcode() As String
        Get
            ' Reads through the Laborcode entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Laborcode)
        End Get
        Set
            ' Writes through the Laborcode entry; the value is not trimmed or changed on the way.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Laborcode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through its own Leistung_D entry. The four Leistung properties differ
    ''' only in which entry and which Data field they use.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_D() As String
        Get
            ' Reads through the Leistung_D entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set
            ' Writes through the Leistung_D entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through the Leistung_F entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_F() As String
        Get
            ' Reads through the Leistung_F entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set
            ' Writes through the Leistung_F entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through the Leistung_I entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_I() As String
        Get
            ' Reads through the Leistung_I entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set
            ' Writes through the Leistung_I entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property routed through the Leistung_E entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_E() As String
        Get
            ' Reads through the Leistung_E entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set
            ' Writes through the Leistung_E entry.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of String)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Reference to a related Labor entity. Its entry is an EntityReferenceProperty entry rather
    ''' than a storage entry, so reads and writes go through the reference-specific callbacks, which
    ''' convert between Labor entities and the backing implementation's IEntityImplementation.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Labor() As Global.LightSwitchApplication.Labor
        Get
            ' Reads the related Labor through the Labor entry. The entry's GetImplementationValue
            ' callback turns the backing reference into a Labor object.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Labor)
        End Get
        Set
            ' Assigns the related Labor through the Labor entry. The entry's
            ' SetImplementationValue callback writes the implementation-level reference on the
            ' backing object.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).SetValue(Of Global.LightSwitchApplication.Labor)(Me, LaborChildSetItem.DetailsClass.PropertySetProperties.Labor, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Per-instance details object for one entity. It holds one Data field for each property, plus
    ''' the static entries and callbacks that tell the base EntityDetails how to reach those fields
    ''' and the backing IImplementation object. EditorBrowsable Never keeps it out of IntelliSense.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, LaborChildSetItem.DetailsClass.IImplementation, LaborChildSetItem.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LaborChildSetItem, LaborChildSetItem.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LaborChildSetItem, LaborChildSetItem.DetailsClass))
        
        ''' <summary>
        ''' Type initializer: it runs once, before the first use of DetailsClass, and registers the
        ''' entity-level entry.
        ''' </summary>
        Shared Sub New()
            ' The entry bundles three delegates: a factory that builds an entity for a given set,
            ' a hook called after creation, and a predicate about saving with errors. The field is
            ' ReadOnly, so this is the only place it can be assigned.
            __LaborChildSetItemEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).Entry(AddressOf __LaborChildSetItem_CreateNew, AddressOf __LaborChildSetItem_Created, AddressOf __LaborChildSetItem_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties makes the runtime run that class's
            ' shared field initializers. Every property entry therefore exists once DetailsClass
            ' has been initialized. The local variable only serves to perform that read; removing
            ' it would defer entry creation to the first property access.
            Dim initializeEntry = LaborChildSetItem.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Factory called through the entity entry; it builds the entity bound to the set that
        ''' asked for it.
        ''' </summary>
        Private Shared Function __LaborChildSetItem_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.LaborChildSetItem)) As LightSwitchApplication.LaborChildSetItem
            ' Goes through the public set-taking constructor, so entities made by the set are
            ' initialized the same way as ones made directly.
            Return New LightSwitchApplication.LaborChildSetItem(es)
        End Function
        
        ''' <summary>
        ''' Post-creation hook; its body is empty, so a new entity gets no default values here.
        ''' </summary>
        Private Shared Sub __LaborChildSetItem_Created(ByVal e As LightSwitchApplication.LaborChildSetItem)
        End Sub
        
        ''' <summary>
        ''' Answers, for a given entity, whether saving with validation errors is allowed.
        ''' </summary>
        Private Shared Function __LaborChildSetItem_AllowSaveWithErrors(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
            ' The result is False for every entity, and the argument is never read, so this
            ' callback does not vary per instance.
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' Public parameterless constructor; all of the class's setup lives in its shared members
        ''' and in the Data fields.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows the base Commands member to expose it with this entity's concrete command-set
        ''' type; it returns the base value unchanged.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LaborChildSetItem, LaborChildSetItem.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as Commands, for the method set: a typed view of the base value.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LaborChildSetItem, LaborChildSetItem.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Typed view of the base Properties value, so callers get the PropertySet accessors below
        ''' without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As LaborChildSetItem.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessor class for the per-instance property objects. Each member looks up the
        ''' item registered under the matching static entry and returns it as its concrete property
        ''' type.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of LaborChildSetItem, LaborChildSetItem.DetailsClass)
            
            ''' <summary>
            ''' Parameterless constructor; the members read everything through MyBase.GetItem.
            ''' </summary>
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Looks up the Id item by its entry. TryCast returns Nothing instead of throwing if
            ''' the stored item is not an Integer storage property.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer))
                End Get
            End Property
            
            ''' <summary>
            ''' RowVersion item, cast to a storage property over Byte().
            ''' </summary>
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte()))
                End Get
            End Property
            
            ''' <summary>
            ''' Erfassungscode item, cast to a String storage property.
            ''' </summary>
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Laborcode item, cast to a String storage property.
            ''' </summary>
            Public ReadOnly Property Laborcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Laborcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Leistung_D item; the lookup key is the Leistung_D entry, not the name text.
            ''' </summary>
            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Leistung_F item, looked up by its own entry.
            ''' </summary>
            Public ReadOnly Property Leistung_F() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_F), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Leistung_I item, looked up by its own entry.
            ''' </summary>
            Public ReadOnly Property Leistung_I() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_I), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Leistung_E item, looked up by its own entry.
            ''' </summary>
            Public ReadOnly Property Leistung_E() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Leistung_E), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' The only accessor that returns an EntityReferenceProperty. A TryCast to a storage
            ''' property type would yield Nothing for this item.
            ''' </summary>
            Public ReadOnly Property Labor() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor)
                Get
                    Return TryCast(MyBase.GetItem(LaborChildSetItem.DetailsClass.PropertySetProperties.Labor), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Holds the shared entries, one per property. Each entry pairs the property's name string
        ''' with its callbacks. The entries are the keys that the wrappers, PropertySet and GetItem
        ''' all share, so a property is identified by entry object, not by name.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Id entry: the name "Id" followed by six callbacks, in this order: stub, read-only
            ''' check, validation, implementation get, implementation set, change notification. The
            ''' callbacks must stay in this order to match the Entry constructor.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' RowVersion entry, with the same six-callback layout over Byte().
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Erfassungscode entry. Its name string must match the property name the framework
            ''' uses to find it.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            ''' <summary>
            ''' Laborcode entry, with the same layout.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Laborcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Laborcode", AddressOf _Laborcode_Stub, AddressOf _Laborcode_ComputeIsReadOnly, AddressOf _Laborcode_Validate, AddressOf _Laborcode_GetImplementationValue, AddressOf _Laborcode_SetImplementationValue, AddressOf _Laborcode_OnValueChanged)
            
            ''' <summary>
            ''' Leistung_D entry. Each Leistung entry points at its own callbacks, so changing one
            ''' leaves the others alone.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)
            
            ''' <summary>
            ''' Leistung_F entry.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Leistung_F", AddressOf _Leistung_F_Stub, AddressOf _Leistung_F_ComputeIsReadOnly, AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)
            
            ''' <summary>
            ''' Leistung_I entry.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Leistung_I", AddressOf _Leistung_I_Stub, AddressOf _Leistung_I_ComputeIsReadOnly, AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)
            
            ''' <summary>
            ''' Leistung_E entry.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Entry("Leistung_E", AddressOf _Leistung_E_Stub, AddressOf _Leistung_E_ComputeIsReadOnly, AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)
            
            ''' <summary>
            ''' Labor entry, with eight callbacks instead of six. It adds a core getter that returns
            ''' the raw IEntityImplementation and a Refresh callback, placed between the set and
            ''' change callbacks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor).Entry("Labor", AddressOf _Labor_Stub, AddressOf _Labor_ComputeIsReadOnly, AddressOf _Labor_Validate, AddressOf _Labor_GetCoreImplementationValue, AddressOf _Labor_GetImplementationValue, AddressOf _Labor_SetImplementationValue, AddressOf _Labor_Refresh, AddressOf _Labor_OnValueChanged)
            
            ''' <summary>
            ''' Parameterless constructor; all of the class's content is shared.
            ''' </summary>
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Lets the shared entry reach one instance's Id field. The callback c receives the
            ''' details object, that instance's _Id Data and the caller's state object sf, and the
            ''' stub passes sf on unchanged.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                ' Always hands over d._Id, so the entry stays tied to the Id field whichever
                ' instance d is.
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only check for Id. It is False for every entity and ignores e, so this callback
            ''' never marks Id read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Validation hook for Id; it adds nothing to r, so no rule for Id is enforced here,
            ''' not even zero or a duplicate.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Id from the backing IImplementation object that holds the persisted values.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes Id straight to the backing object with no conversion.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Change hook for Id; it runs no code when the value changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for RowVersion: it passes this instance's _RowVersion Data to c, following the
            ''' same pattern as the Id stub.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte()).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' RowVersion is never reported read-only by this callback, whatever the entity.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation results are added for RowVersion, so an empty or Nothing array passes
            ''' here.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads the array reference held by the backing object.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Stores the given array reference on the backing object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            ''' <summary>
            ''' RowVersion changes trigger no extra code here.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Erfassungscode; it supplies the _Erfassungscode field to c.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub
            
            ''' <summary>
            ''' Erfassungscode is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No length or required check exists here, so Nothing and empty strings both pass.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Erfassungscode from the backing object.
            ''' </summary>
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            ''' <summary>
            ''' Writes Erfassungscode to the backing object unchanged.
            ''' </summary>
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Erfassungscode changes.
            ''' </summary>
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Laborcode; it supplies the _Laborcode field.
            ''' </summary>
            Private Shared Sub _Laborcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Laborcode, sf)
            End Sub
            
            ''' <summary>
            ''' Laborcode is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Laborcode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Laborcode gets no validation results here.
            ''' </summary>
            Private Shared Sub _Laborcode_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Laborcode from the backing object.
            ''' </summary>
            Private Shared Function _Laborcode_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Laborcode
            End Function
            
            ''' <summary>
            ''' Writes Laborcode to the backing object.
            ''' </summary>
            Private Shared Sub _Laborcode_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Laborcode = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Laborcode changes.
            ''' </summary>
            Private Shared Sub _Laborcode_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Leistung_D; it supplies the _Leistung_D field.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_D, sf)
            End Sub
            
            ''' <summary>
            ''' Leistung_D is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Leistung_D gets no validation results here.
            ''' </summary>
            Private Shared Sub _Leistung_D_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Leistung_D from the backing object.
            ''' </summary>
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function
            
            ''' <summary>
            ''' Writes Leistung_D to the backing object.
            ''' </summary>
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_D = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Leistung_D changes.
            ''' </summary>
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Leistung_F; it supplies the _Leistung_F field.
            ''' </summary>
            Private Shared Sub _Leistung_F_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_F, sf)
            End Sub
            
            ''' <summary>
            ''' Leistung_F is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Leistung_F_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Leistung_F gets no validation results here.
            ''' </summary>
            Private Shared Sub _Leistung_F_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Leistung_F from the backing object.
            ''' </summary>
            Private Shared Function _Leistung_F_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_F
            End Function
            
            ''' <summary>
            ''' Writes Leistung_F to the backing object.
            ''' </summary>
            Private Shared Sub _Leistung_F_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_F = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Leistung_F changes.
            ''' </summary>
            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Leistung_I; it supplies the _Leistung_I field.
            ''' </summary>
            Private Shared Sub _Leistung_I_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_I, sf)
            End Sub
            
            ''' <summary>
            ''' Leistung_I is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Leistung_I_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Leistung_I gets no validation results here.
            ''' </summary>
            Private Shared Sub _Leistung_I_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Leistung_I from the backing object.
            ''' </summary>
            Private Shared Function _Leistung_I_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_I
            End Function
            
            ''' <summary>
            ''' Writes Leistung_I to the backing object.
            ''' </summary>
            Private Shared Sub _Leistung_I_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_I = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Leistung_I changes.
            ''' </summary>
            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Leistung_E; it supplies the _Leistung_E field.
            ''' </summary>
            Private Shared Sub _Leistung_E_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_E, sf)
            End Sub
            
            ''' <summary>
            ''' Leistung_E is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Leistung_E_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Leistung_E gets no validation results here.
            ''' </summary>
            Private Shared Sub _Leistung_E_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Leistung_E from the backing object.
            ''' </summary>
            Private Shared Function _Leistung_E_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_E
            End Function
            
            ''' <summary>
            ''' Writes Leistung_E to the backing object.
            ''' </summary>
            Private Shared Sub _Leistung_E_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_E = v
            End Sub
            
            ''' <summary>
            ''' No code runs when Leistung_E changes.
            ''' </summary>
            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
            
            ''' <summary>
            ''' Stub for Labor; it supplies the reference-typed _Labor Data field, not a storage
            ''' one.
            ''' </summary>
            Private Shared Sub _Labor_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor).Data), ByVal d As LaborChildSetItem.DetailsClass, ByVal sf As Object)
                c(d, d._Labor, sf)
            End Sub
            
            ''' <summary>
            ''' The Labor reference is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Labor_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChildSetItem) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation results are added for Labor, so a missing reference is not flagged
            ''' here.
            ''' </summary>
            Private Shared Sub _Labor_Validate(ByVal e As LightSwitchApplication.LaborChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the raw implementation-level reference from the backing object, without
            ''' wrapping it as a Labor entity. IImplementation types this member as
            ''' IEntityImplementation.
            ''' </summary>
            Private Shared Function _Labor_GetCoreImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Labor
            End Function
            
            ''' <summary>
            ''' Produces a Labor entity by handing the Labor entry and this instance's _Labor Data
            ''' to the details helper, which resolves the backing reference.
            ''' </summary>
            Private Shared Function _Labor_GetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass) As Global.LightSwitchApplication.Labor
                ' Both the entity type and Labor.DetailsClass are given as type arguments, so the
                ' helper can work with the related entity's details.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Labor, Global.LightSwitchApplication.Labor.DetailsClass)(LaborChildSetItem.DetailsClass.PropertySetProperties.Labor, d._Labor)
            End Function
            
            ''' <summary>
            ''' Assigns the reference through the details helper rather than by writing the backing
            ''' object directly.
            ''' </summary>
            Private Shared Sub _Labor_SetImplementationValue(ByVal d As LaborChildSetItem.DetailsClass, ByVal v As Global.LightSwitchApplication.Labor)
                ' The lambda is the only place the implementation-level Labor is written. The
                ' helper calls it with a backing object i and an implementation value ev, and v is
                ' the Labor entity being assigned.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Labor, Global.LightSwitchApplication.Labor.DetailsClass)(LaborChildSetItem.DetailsClass.PropertySetProperties.Labor, d._Labor, Sub(i, ev) i.Labor = ev, v)
            End Sub
            
            ''' <summary>
            ''' Refreshes the Labor navigation property using the entry and this instance's _Labor
            ''' Data; only the reference property has this callback.
            ''' </summary>
            Private Shared Sub _Labor_Refresh(ByVal d As LaborChildSetItem.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Labor)(LaborChildSetItem.DetailsClass.PropertySetProperties.Labor, d._Labor)
            End Sub
            
            ''' <summary>
            ''' No code runs when the Labor reference changes.
            ''' </summary>
            Private Shared Sub _Labor_OnValueChanged(ByVal e As LightSwitchApplication.LaborChildSetItem)
            End Sub
        End Class
        
        ''' <summary>
        ''' Entity-level entry, assigned once in the type initializer, that holds the factory,
        ''' created hook and save-with-errors predicate.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __LaborChildSetItemEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChildSetItem, LaborChildSetItem.DetailsClass).Entry
        
        ''' <summary>
        ''' Contract for the backing object that ImplementationEntity exposes: one member per entity
        ''' property. The implementation-get and implementation-set callbacks read and write these
        ''' members.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Backing Id value read and written by the Id callbacks.
            ''' </summary>
            Property Id() As Integer
            
            ''' <summary>
            ''' Backing RowVersion array.
            ''' </summary>
            Property RowVersion() As Byte()
            
            ''' <summary>
            ''' Backing Erfassungscode string.
            ''' </summary>
            Property Erfassungscode() As String
            
            ''' <summary>
            ''' Backing Laborcode string.
            ''' </summary>
            Property Laborcode() As String
            
            ''' <summary>
            ''' Backing Leistung_D string.
            ''' </summary>
            Property Leistung_D() As String
            
            ''' <summary>
            ''' Backing Leistung_F string.
            ''' </summary>
            Property Leistung_F() As String
            
            ''' <summary>
            ''' Backing Leistung_I string.
            ''' </summary>
            Property Leistung_I() As String
            
            ''' <summary>
            ''' Backing Leistung_E string.
            ''' </summary>
            Property Leistung_E() As String
            
            ''' <summary>
            ''' Typed as IEntityImplementation, not Labor. This is why the Labor entry needs the
            ''' core getter and the lambda to move between the entity and implementation levels.
            ''' </summary>
            Property Labor() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        ''' <summary>
        ''' Per-instance Data for Id. The Id stub exposes it to the shared entry, and no other code
        ''' here touches it.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Per-instance Data for RowVersion, reached only through its stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' Per-instance Data for Erfassungscode.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Laborcode.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Laborcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Leistung_D.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Leistung_F.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Leistung_I.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Leistung_E.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance reference Data for Labor. Besides the stub, the get, set and refresh
        ''' callbacks pass it to the helper directly.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Labor As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChildSetItem, LaborChildSetItem.DetailsClass, Global.LightSwitchApplication.Labor).Data
    End Class
End Class
