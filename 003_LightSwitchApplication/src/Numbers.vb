Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

''' <summary>
''' One named number sequence with its Name, Prefix and current Number, plus the records in five
''' related tables that are linked to it. Every field read and write goes through EntityDetails,
''' not through fields declared on this class.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class Numbers
    Inherits EntityObject(Of Numbers, Numbers.DetailsClass)

    ''' <summary>
    ''' The DebuggerNonUserCode attribute on this and the other members makes the debugger step over
    ''' them by default. To break inside these wrappers, Just My Code has to be turned off.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        ' Passes Nothing as the entity set and defers to the other constructor, so this path
        ' still runs the details initialization.
        Me.New(CType(Nothing, EntitySet(Of Numbers)))
    End Sub

    ''' <summary>
    ''' __Numbers_CreateNew in DetailsClass calls this constructor, and the shared __NumbersEntry
    ''' registers that function as its create delegate. Changing this signature means changing that
    ''' function too.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New(ByVal entitySet As EntitySet(Of Numbers))
        MyBase.New(entitySet)
        ' Both constructors end here. So each instance, whether or not it has an entity set,
        ' gets its details initialized once, after the base object is in place.
        EntityDetails(Of Numbers, DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Looks up Application.Current on every access and does not store it. The value is therefore
    ''' whatever the application object is at the moment of the call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Walks from the entity to its set, then to the set's data service, then to that service's
    ''' workspace, with each hop going through a Details object. The result can only be reached when
    ''' the entity belongs to an entity set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' CType throws InvalidCastException if the workspace reached through the entity
            ' set is not this application's DataWorkspace type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Key of the record. The Id entry passed here is the one that bundles _Id_Stub,
    ''' _Id_GetImplementationValue and _Id_SetImplementationValue, so reads and writes are tied to
    ''' those delegates and to the _Id field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Id() As Integer
        Get
            ' Values come from the storage entry registered in PropertySetProperties, not from
            ' a field on this class.
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            ' Writing uses the same entry as reading. Passing a different entry here would write
            ' into another property's storage.
            EntityDetails(Of Numbers, DetailsClass).SetValue(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this property from the default member list in editors.
    ''' It is still read and written like the other stored properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property RowVersion() As Byte()
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            EntityDetails(Of Numbers, DetailsClass).SetValue(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Name and Prefix both store a String, but each has its own entry and its own field. If the
    ''' two entries were swapped here, the values would end up in the wrong property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Name() As String
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.Name)
        End Get
        Set(value As String)
            EntityDetails(Of Numbers, DetailsClass).SetValue(Me, DetailsClass.PropertySetProperties.Name, value)
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Name, but it uses the Prefix entry and therefore the _Prefix field and the
    ''' _Prefix delegates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Prefix() As String
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.Prefix)
        End Get
        Set(value As String)
            EntityDetails(Of Numbers, DetailsClass).SetValue(Me, DetailsClass.PropertySetProperties.Prefix, value)
        End Set
    End Property

    ''' <summary>
    ''' Nullable Double, so a record can hold no current number at all (Nothing), which is different
    ''' from 0. A Double holds whole numbers exactly only up to 2^53 = 9,007,199,254,740,992; above
    ''' that, adding 1 can leave the value unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Number() As System.Nullable(Of Double)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.Number)
        End Get
        Set(value As System.Nullable(Of Double))
            EntityDetails(Of Numbers, DetailsClass).SetValue(Me, DetailsClass.PropertySetProperties.Number, value)
        End Set
    End Property

    ''' <summary>
    ''' No setter, which matches the read-only Patientnummer member of IImplementation and the
    ''' three-delegate collection entry with no set delegate.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property Patientnummer() As EntityCollection(Of Patient)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.Patientnummer)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property PatientnummerQuery() As IDataServiceQueryable(Of Patient)
        Get
            ' Returns a query instead of the collection, so further query operators can be
            ' composed on it before it runs.
            Return EntityDetails(Of Numbers, DetailsClass).GetQuery(Me, DetailsClass.PropertySetProperties.Patientnummer)
        End Get
    End Property

    ''' <summary>
    ''' Same pair as Patientnummer: this property gives the collection, and NumbersGarantQuery gives
    ''' a composable query. Both use the NumbersGarant entry, so they describe the same relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property NumbersGarant() As EntityCollection(Of Garant)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.NumbersGarant)
        End Get
    End Property

    ''' <summary>
    ''' Query counterpart of NumbersGarant. Operators added to the result are composed before it
    ''' runs, not applied afterwards to a loaded collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property NumbersGarantQuery() As IDataServiceQueryable(Of Garant)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetQuery(Me, DetailsClass.PropertySetProperties.NumbersGarant)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related Mitarbeiter records, read through the MitarbeiterNumbers entry and
    ''' therefore backed by the _MitarbeiterNumbers field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property MitarbeiterNumbers() As EntityCollection(Of Mitarbeiter)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.MitarbeiterNumbers)
        End Get
    End Property

    ''' <summary>
    ''' Query form of MitarbeiterNumbers, built with GetQuery on the same entry as the collection
    ''' above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property MitarbeiterNumbersQuery() As IDataServiceQueryable(Of Mitarbeiter)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetQuery(Me, DetailsClass.PropertySetProperties.MitarbeiterNumbers)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related Medikamente records, read through the MedikamenteNumbers entry and
    ''' backed by the _MedikamenteNumbers field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property MedikamenteNumbers() As EntityCollection(Of Medikamente)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.MedikamenteNumbers)
        End Get
    End Property

    ''' <summary>
    ''' Query form of MedikamenteNumbers. Using the same entry keeps the query and the collection on
    ''' the same relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property MedikamenteNumbersQuery() As IDataServiceQueryable(Of Medikamente)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetQuery(Me, DetailsClass.PropertySetProperties.MedikamenteNumbers)
        End Get
    End Property

    ''' <summary>
    ''' Collection of related ReOffKopf records. Unlike the other four relations, its property name
    ''' ends in Collection, and that exact name is also the string inside its entry.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property ReOffKopfCollection() As EntityCollection(Of ReOffKopf)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetValue(Me, DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of ReOffKopfCollection, resolved through the same ReOffKopfCollection entry.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property ReOffKopfCollectionQuery() As IDataServiceQueryable(Of ReOffKopf)
        Get
            Return EntityDetails(Of Numbers, DetailsClass).GetQuery(Me, DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Holds the per-instance storage and refers to the shared property registry.
    ''' EditorBrowsableState.Never keeps it out of IntelliSense.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public NotInheritable Class DetailsClass : Inherits EntityDetails(Of Numbers, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, EntityCommandSet(Of Numbers, DetailsClass), EntityMethodSet(Of Numbers, DetailsClass))

        ''' <summary>
        ''' Shared registration of the entity type with three hooks, in this order: creation through
        ''' __Numbers_CreateNew, the post-creation hook, and the allow-save-with-errors decision.
        ''' Because it is Shared ReadOnly, there is one such entry for the type, not one per
        ''' instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __NumbersEntry As Entry = New Entry(AddressOf __Numbers_CreateNew, AddressOf __Numbers_Created, AddressOf __Numbers_AllowSaveWithErrors)

        ''' <summary>
        ''' Per-instance storage, one field per property. The stub methods below pass these
        ''' fields to the framework callbacks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of Numbers, DetailsClass, Integer).Data
        ''' <summary>
        ''' _RowVersion is handed out only in _RowVersion_Stub. Access from the entity reaches it
        ''' through that stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of Numbers, DetailsClass, Byte()).Data
        ''' <summary>
        ''' Storage for Name. It is passed out only by _Name_Stub, which keeps each entity's Name
        ''' state separate from the shared entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Name As EntityStorageProperty(Of Numbers, DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Prefix. It has the same String type as _Name, so only the stub that passes
        ''' it decides which property it belongs to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Prefix As EntityStorageProperty(Of Numbers, DetailsClass, String).Data
        ''' <summary>
        ''' Storage for the nullable Number. Its Data type carries Nullable(Of Double), which
        ''' matches both the entity property and IImplementation.Number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Number As EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double)).Data
        ''' <summary>
        ''' The collection fields use EntityCollectionProperty.Data instead of the storage type
        ''' above. Besides their stub, each is also passed to GetReferencedEntities together with
        ''' its entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Patientnummer As EntityCollectionProperty(Of Numbers, DetailsClass, Patient).Data
        ''' <summary>
        ''' Per-instance data for the Garant relation, used by _NumbersGarant_Stub and
        ''' _NumbersGarant_GetReferencedEntities.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _NumbersGarant As EntityCollectionProperty(Of Numbers, DetailsClass, Garant).Data
        ''' <summary>
        ''' Per-instance data for the Mitarbeiter relation, used by its stub and its
        ''' referenced-entities lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MitarbeiterNumbers As EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter).Data
        ''' <summary>
        ''' Per-instance data for the Medikamente relation, used by its stub and its
        ''' referenced-entities lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MedikamenteNumbers As EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente).Data
        ''' <summary>
        ''' Per-instance data for the ReOffKopf relation, used by its stub and its
        ''' referenced-entities lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffKopfCollection As EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf).Data

        ''' <summary>
        ''' A Shared Sub New runs once per type, before the first instance is created or a shared
        ''' member is used. That makes it the point where the entry table is forced into existence.
        ''' </summary>
        Shared Sub New()
            ' Reading a shared field of PropertySetProperties makes .NET run that class's
            ' shared initializers here. This way every property entry exists before the first
            ' DetailsClass instance is built. The local variable only exists to perform that
            ' read.
            Dim initializeEntry As EntityStorageProperty(Of Numbers, DetailsClass, Integer).Entry = [PropertySetProperties].[Id]
        End Sub

        ''' <summary>
        ''' Create delegate of __NumbersEntry. The set it receives becomes the new entity's set
        ''' through the constructor that takes an EntitySet.
        ''' </summary>
        Private Shared Function [__Numbers_CreateNew](es As EntitySet(Of Numbers)) As Numbers
            ' Creates a new entity bound to the given set. It uses the constructor that also
            ' initializes the details.
            Return New Numbers(es)
        End Function

        ''' <summary>
        ''' Runs after creation and adds no setup of its own.
        ''' </summary>
        Private Shared Sub [__Numbers_Created](e As Numbers)
        End Sub

        ''' <summary>
        ''' Third delegate of __NumbersEntry, taking the entity as its argument.
        ''' </summary>
        Private Shared Function [__Numbers_AllowSaveWithErrors](e As Numbers) As Boolean
            ' Returns False for every entity, so the result never depends on the entity's
            ' state.
            Return False
        End Function

        ''' <summary>
        ''' Empty public constructor. The per-instance fields above keep their type's default values
        ''' until they are filled through the stubs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Overloads re-exposes the base member publicly with its concrete generic type.
        ''' </summary>
        Public Overloads ReadOnly Property Commands() As EntityCommandSet(Of Numbers, DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same narrowing as Commands, for the method set. Its type comes from the last type
        ''' argument of the base EntityDetails.
        ''' </summary>
        Public Overloads ReadOnly Property Methods() As EntityMethodSet(Of Numbers, DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns this type's PropertySet, so callers reach the typed property getters without
        ''' a cast.
        ''' </summary>
        Public Overloads ReadOnly Property Properties() As PropertySet
            Get
                ' The base is declared with PropertySet as its property-set type argument, which
                ' is why this return needs no cast.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed view over the registered entries. Each getter looks up its item by the matching
        ''' PropertySetProperties entry and casts it to that property's exact type.
        ''' EditorBrowsableState.Never hides it from editor member lists.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public NotInheritable Class PropertySet : Inherits EntityPropertySet(Of Numbers, DetailsClass)

            ''' <summary>
            ''' Holds no state of its own. Every getter goes through GetItem on the base.
            ''' </summary>
            Public Sub New()
            End Sub

            Public ReadOnly Property Id() As EntityStorageProperty(Of Numbers, DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the registered item has a
                    ' different type. A caller gets Nothing, not an exception, when the entry
                    ' and the property type disagree.
                    Return TryCast(GetItem([PropertySetProperties].[Id]), EntityStorageProperty(Of Numbers, DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup as Id. The cast target must say Byte() to match the entry's declared
            ''' type, or TryCast yields Nothing.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of Numbers, DetailsClass, Byte())
                Get
                    Return TryCast(GetItem([PropertySetProperties].RowVersion), EntityStorageProperty(Of Numbers, DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Name and Prefix cast to the same type. TryCast would not catch a wrong entry here,
            ''' so only the entry argument decides which property is returned.
            ''' </summary>
            Public ReadOnly Property Name() As EntityStorageProperty(Of Numbers, DetailsClass, String)
                Get
                    Return TryCast(GetItem([PropertySetProperties].Name), EntityStorageProperty(Of Numbers, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Uses the Prefix entry. Its cast target is identical to Name's, so the entry alone
            ''' separates the two.
            ''' </summary>
            Public ReadOnly Property Prefix() As EntityStorageProperty(Of Numbers, DetailsClass, String)
                Get
                    Return TryCast(GetItem([PropertySetProperties].Prefix), EntityStorageProperty(Of Numbers, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The cast target is the nullable Double type, matching the Number entry. A plain
            ''' Double here would make TryCast return Nothing.
            ''' </summary>
            Public ReadOnly Property Number() As EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double))
                Get
                    Return TryCast(GetItem([PropertySetProperties].Number), EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double)))
                End Get
            End Property

            ''' <summary>
            ''' Collection entries are looked up the same way but cast to EntityCollectionProperty
            ''' with the related entity type as the last argument.
            ''' </summary>
            Public ReadOnly Property Patientnummer() As EntityCollectionProperty(Of Numbers, DetailsClass, Patient)
                Get
                    Return TryCast(GetItem([PropertySetProperties].Patientnummer), EntityCollectionProperty(Of Numbers, DetailsClass, Patient))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup for the Garant relation, using the NumbersGarant entry.
            ''' </summary>
            Public ReadOnly Property NumbersGarant() As EntityCollectionProperty(Of Numbers, DetailsClass, Garant)
                Get
                    Return TryCast(GetItem([PropertySetProperties].NumbersGarant), EntityCollectionProperty(Of Numbers, DetailsClass, Garant))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup for the Mitarbeiter relation, using the MitarbeiterNumbers entry.
            ''' </summary>
            Public ReadOnly Property MitarbeiterNumbers() As EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter)
                Get
                    Return TryCast(GetItem([PropertySetProperties].MitarbeiterNumbers), EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup for the Medikamente relation, using the MedikamenteNumbers entry.
            ''' </summary>
            Public ReadOnly Property MedikamenteNumbers() As EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente)
                Get
                    Return TryCast(GetItem([PropertySetProperties].MedikamenteNumbers), EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup for the ReOffKopf relation, using the ReOffKopfCollection entry.
            ''' </summary>
            Public ReadOnly Property ReOffKopfCollection() As EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf)
                Get
                    Return TryCast(GetItem([PropertySetProperties].ReOffKopfCollection), EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Friend holder of the shared entries. Shared field initializers run in declaration order,
        ''' so Id is built first and ReOffKopfCollection last. The DetailsClass shared constructor
        ''' triggers this by reading Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Each entry pairs the name "Id" with the stub, read-only check, validator,
            ''' getter, setter and change hook below. The arguments are positional, so their
            ''' order must match the Entry signature.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly [Id] As EntityStorageProperty(Of Numbers, DetailsClass, Integer).Entry = New EntityStorageProperty(Of Numbers, DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Same seven-argument order as Id: name, stub, read-only check, validate, get, set,
            ''' change hook. Each delegate refers to the RowVersion variant.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of Numbers, DetailsClass, Byte()).Entry = New EntityStorageProperty(Of Numbers, DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Entry for Name. Its delegates read and write ImplementationEntity.Name through
            ''' _Name_Stub and its companions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly [Name] As EntityStorageProperty(Of Numbers, DetailsClass, String).Entry = New EntityStorageProperty(Of Numbers, DetailsClass, String).Entry("Name", AddressOf _Name_Stub, AddressOf _Name_ComputeIsReadOnly, AddressOf _Name_Validate, AddressOf _Name_GetImplementationValue, AddressOf _Name_SetImplementationValue, AddressOf _Name_OnValueChanged)

            ''' <summary>
            ''' Entry for Prefix, built exactly like Name's but pointing at the _Prefix delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly [Prefix] As EntityStorageProperty(Of Numbers, DetailsClass, String).Entry = New EntityStorageProperty(Of Numbers, DetailsClass, String).Entry("Prefix", AddressOf _Prefix_Stub, AddressOf _Prefix_ComputeIsReadOnly, AddressOf _Prefix_Validate, AddressOf _Prefix_GetImplementationValue, AddressOf _Prefix_SetImplementationValue, AddressOf _Prefix_OnValueChanged)

            ''' <summary>
            ''' Entry for Number. Its type argument is the nullable Double, so the get and set
            ''' delegates must use that same type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly [Number] As EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double)).Entry = New EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double)).Entry("Number", AddressOf _Number_Stub, AddressOf _Number_ComputeIsReadOnly, AddressOf _Number_Validate, AddressOf _Number_GetImplementationValue, AddressOf _Number_SetImplementationValue, AddressOf _Number_OnValueChanged)

            ''' <summary>
            ''' Collection entries take only three delegates: the stub, the referenced-entity
            ''' lookup and the raw collection access. There is no setter because the collection
            ''' property is read-only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Patientnummer As EntityCollectionProperty(Of Numbers, DetailsClass, Patient).Entry = New EntityCollectionProperty(Of Numbers, DetailsClass, Patient).Entry("Patientnummer", AddressOf _Patientnummer_Stub, AddressOf _Patientnummer_GetReferencedEntities, AddressOf _Patientnummer_GetEntityCollection)

            ''' <summary>
            ''' Collection entry for Garant: name, stub, referenced-entities lookup, raw collection,
            ''' in that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly NumbersGarant As EntityCollectionProperty(Of Numbers, DetailsClass, Garant).Entry = New EntityCollectionProperty(Of Numbers, DetailsClass, Garant).Entry("NumbersGarant", AddressOf _NumbersGarant_Stub, AddressOf _NumbersGarant_GetReferencedEntities, AddressOf _NumbersGarant_GetEntityCollection)

            ''' <summary>
            ''' Collection entry for Mitarbeiter, in the same argument order as the one above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MitarbeiterNumbers As EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter).Entry = New EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter).Entry("MitarbeiterNumbers", AddressOf _MitarbeiterNumbers_Stub, AddressOf _MitarbeiterNumbers_GetReferencedEntities, AddressOf _MitarbeiterNumbers_GetEntityCollection)

            ''' <summary>
            ''' Collection entry for Medikamente, in the same argument order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MedikamenteNumbers As EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente).Entry = New EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente).Entry("MedikamenteNumbers", AddressOf _MedikamenteNumbers_Stub, AddressOf _MedikamenteNumbers_GetReferencedEntities, AddressOf _MedikamenteNumbers_GetEntityCollection)

            ''' <summary>
            ''' Collection entry for ReOffKopf. Its name string is "ReOffKopfCollection", matching
            ''' the entity property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopfCollection As EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf).Entry = New EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf).Entry("ReOffKopfCollection", AddressOf _ReOffKopfCollection_Stub, AddressOf _ReOffKopfCollection_GetReferencedEntities, AddressOf _ReOffKopfCollection_GetEntityCollection)

            ''' <summary>
            ''' Adds nothing beyond the base constructor. All members of this holder are shared, so
            ''' an instance carries no state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New()
                MyBase.New()
            End Sub

            ' ---- Redirect stubs for properties and methods

            Private Shared Sub _Id_Stub(c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Numbers, DetailsClass, Integer).Data), d As DetailsClass, sf As Object)
                ' Hands the callback this instance's own _Id field, so per-entity state lives
                ' in DetailsClass and not in the shared entry.
                c(d, d._Id, sf)
            End Sub

            Private Shared Function _Id_ComputeIsReadOnly(e As Numbers) As Boolean
                ' This check never makes Id read-only. Every property in this class uses the
                ' same constant False.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so Id raises no property-level validation errors of its own.
            ''' </summary>
            Private Shared Sub _Id_Validate(e As Numbers, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Id_GetImplementationValue(d As DetailsClass) As Integer
                ' Reads straight from the implementation object with no conversion; the setter
                ' below writes straight back.
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes the raw value into the implementation object. This method does no read-only
            ''' check or validation; those live in the separate delegates of the same entry.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(d As DetailsClass, v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' A change to Id triggers nothing further here.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(e As Numbers)
            End Sub

            ''' <summary>
            ''' Same handoff as _Id_Stub, this time with the instance's _RowVersion field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Numbers, DetailsClass, Byte()).Data), d As DetailsClass, sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' RowVersion is not made read-only by this check either.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(e As Numbers) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so RowVersion raises no validation errors of its own.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(e As Numbers, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' This method makes no copy. It returns whatever array reference the implementation
            ''' property gives.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(d As DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Assigns the given array reference directly to the implementation property.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(d As DetailsClass, v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Empty, so a change of RowVersion has no follow-up in this class.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(e As Numbers)
            End Sub

            ''' <summary>
            ''' Passes this instance's _Name field to the callback, in the same way as the other
            ''' stubs.
            ''' </summary>
            Private Shared Sub _Name_Stub(c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Numbers, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                c(d, d._Name, sf)
            End Sub

            ''' <summary>
            ''' Constant False, so Name stays editable whatever the entity's state.
            ''' </summary>
            Private Shared Function _Name_ComputeIsReadOnly(e As Numbers) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so there is no length or emptiness rule for Name at this level.
            ''' </summary>
            Private Shared Sub _Name_Validate(e As Numbers, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Name unchanged from the implementation object. Nothing is trimmed or replaced,
            ''' and Nothing stays Nothing.
            ''' </summary>
            Private Shared Function _Name_GetImplementationValue(d As DetailsClass) As String
                Return d.ImplementationEntity.Name
            End Function

            ''' <summary>
            ''' Writes Name unchanged. An empty string is stored as an empty string.
            ''' </summary>
            Private Shared Sub _Name_SetImplementationValue(d As DetailsClass, v As String)
                d.ImplementationEntity.Name = v
            End Sub

            ''' <summary>
            ''' Empty, so changing Name updates nothing else, including Prefix or Number.
            ''' </summary>
            Private Shared Sub _Name_OnValueChanged(e As Numbers)
            End Sub

            ''' <summary>
            ''' Passes this instance's _Prefix field to the callback.
            ''' </summary>
            Private Shared Sub _Prefix_Stub(c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Numbers, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                c(d, d._Prefix, sf)
            End Sub

            ''' <summary>
            ''' Constant False, so Prefix stays editable.
            ''' </summary>
            Private Shared Function _Prefix_ComputeIsReadOnly(e As Numbers) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so an empty or Nothing Prefix passes this check.
            ''' </summary>
            Private Shared Sub _Prefix_Validate(e As Numbers, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Prefix straight from the implementation object with no conversion.
            ''' </summary>
            Private Shared Function _Prefix_GetImplementationValue(d As DetailsClass) As String
                Return d.ImplementationEntity.Prefix
            End Function

            ''' <summary>
            ''' Writes Prefix straight to the implementation object.
            ''' </summary>
            Private Shared Sub _Prefix_SetImplementationValue(d As DetailsClass, v As String)
                d.ImplementationEntity.Prefix = v
            End Sub

            ''' <summary>
            ''' Empty, so changing Prefix triggers no further step in this class.
            ''' </summary>
            Private Shared Sub _Prefix_OnValueChanged(e As Numbers)
            End Sub

            ''' <summary>
            ''' Passes this instance's _Number field to the callback.
            ''' </summary>
            Private Shared Sub _Number_Stub(c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Numbers, DetailsClass, System.Nullable(Of Double)).Data), d As DetailsClass, sf As Object)
                c(d, d._Number, sf)
            End Sub

            ''' <summary>
            ''' Constant False, so Number can be written at any time through the setter.
            ''' </summary>
            Private Shared Function _Number_ComputeIsReadOnly(e As Numbers) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so a negative, zero or Nothing Number passes this check.
            ''' </summary>
            Private Shared Sub _Number_Validate(e As Numbers, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Passes the Nullable through unchanged. A missing number stays Nothing, so callers
            ''' must check HasValue before reading Value.
            ''' </summary>
            Private Shared Function _Number_GetImplementationValue(d As DetailsClass) As System.Nullable(Of Double)
                Return d.ImplementationEntity.Number
            End Function

            Private Shared Sub _Number_SetImplementationValue(d As DetailsClass, v As System.Nullable(Of Double))
                ' Nothing is written through as Nothing; no 0 is put in its place.
                d.ImplementationEntity.Number = v
            End Sub

            ''' <summary>
            ''' Empty, so setting Number, for example from 41 to 42, raises no further step here.
            ''' </summary>
            Private Shared Sub _Number_OnValueChanged(e As Numbers)
            End Sub

            ''' <summary>
            ''' Passes this instance's _Patientnummer field to the callback, as the storage stubs do
            ''' for their fields.
            ''' </summary>
            Private Shared Sub _Patientnummer_Stub(c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Numbers, DetailsClass, Patient).Data), d As DetailsClass, sf As Object)
                c(d, d._Patientnummer, sf)
            End Sub
            Private Shared Function _Patientnummer_GetReferencedEntities(d As DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                ' Resolves the related Patient entities through this property's entry together
                ' with the instance's own _Patientnummer data.
                Return d.GetReferencedEntities(Of Patient, Patient.DetailsClass)([PropertySetProperties].Patientnummer, d._Patientnummer)
            End Function
            Private Shared Function _Patientnummer_GetEntityCollection(d As DetailsClass) As System.Collections.IEnumerable
                ' Returns the underlying collection untyped, as IImplementation declares it;
                ' the typed view comes from GetReferencedEntities.
                Return d.ImplementationEntity.Patientnummer
            End Function

            Private Shared Sub _NumbersGarant_Stub(c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Numbers, DetailsClass, Garant).Data), d As DetailsClass, sf As Object)
                c(d, d._NumbersGarant, sf)
            End Sub
            Private Shared Function _NumbersGarant_GetReferencedEntities(d As DetailsClass) As System.Collections.Generic.IEnumerable(Of Garant)
                ' Same pattern as for Patientnummer, for Garant records, using _NumbersGarant.
                Return d.GetReferencedEntities(Of Garant, Garant.DetailsClass)([PropertySetProperties].NumbersGarant, d._NumbersGarant)
            End Function
            ''' <summary>
            ''' Untyped Garant collection from the implementation object.
            ''' </summary>
            Private Shared Function _NumbersGarant_GetEntityCollection(d As DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.NumbersGarant
            End Function

            ''' <summary>
            ''' Passes this instance's _MitarbeiterNumbers field to the callback.
            ''' </summary>
            Private Shared Sub _MitarbeiterNumbers_Stub(c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Numbers, DetailsClass, Mitarbeiter).Data), d As DetailsClass, sf As Object)
                c(d, d._MitarbeiterNumbers, sf)
            End Sub
            Private Shared Function _MitarbeiterNumbers_GetReferencedEntities(d As DetailsClass) As System.Collections.Generic.IEnumerable(Of Mitarbeiter)
                ' Same pattern, for Mitarbeiter records, using _MitarbeiterNumbers.
                Return d.GetReferencedEntities(Of Mitarbeiter, Mitarbeiter.DetailsClass)([PropertySetProperties].MitarbeiterNumbers, d._MitarbeiterNumbers)
            End Function
            ''' <summary>
            ''' Untyped Mitarbeiter collection from the implementation object.
            ''' </summary>
            Private Shared Function _MitarbeiterNumbers_GetEntityCollection(d As DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.MitarbeiterNumbers
            End Function

            ''' <summary>
            ''' Passes this instance's _MedikamenteNumbers field to the callback.
            ''' </summary>
            Private Shared Sub _MedikamenteNumbers_Stub(c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Numbers, DetailsClass, Medikamente).Data), d As DetailsClass, sf As Object)
                c(d, d._MedikamenteNumbers, sf)
            End Sub
            Private Shared Function _MedikamenteNumbers_GetReferencedEntities(d As DetailsClass) As System.Collections.Generic.IEnumerable(Of Medikamente)
                ' Same pattern, for Medikamente records, using _MedikamenteNumbers.
                Return d.GetReferencedEntities(Of Medikamente, Medikamente.DetailsClass)([PropertySetProperties].MedikamenteNumbers, d._MedikamenteNumbers)
            End Function
            ''' <summary>
            ''' Untyped Medikamente collection from the implementation object.
            ''' </summary>
            Private Shared Function _MedikamenteNumbers_GetEntityCollection(d As DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.MedikamenteNumbers
            End Function

            ''' <summary>
            ''' Passes this instance's _ReOffKopfCollection field to the callback.
            ''' </summary>
            Private Shared Sub _ReOffKopfCollection_Stub(c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Numbers, DetailsClass, ReOffKopf).Data), d As DetailsClass, sf As Object)
                c(d, d._ReOffKopfCollection, sf)
            End Sub
            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(d As DetailsClass) As System.Collections.Generic.IEnumerable(Of ReOffKopf)
                ' Same pattern, for ReOffKopf records, using _ReOffKopfCollection.
                Return d.GetReferencedEntities(Of ReOffKopf, ReOffKopf.DetailsClass)([PropertySetProperties].ReOffKopfCollection, d._ReOffKopfCollection)
            End Function
            ''' <summary>
            ''' Untyped ReOffKopf collection from the implementation object.
            ''' </summary>
            Private Shared Function _ReOffKopfCollection_GetEntityCollection(d As DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ReOffKopfCollection
            End Function

        End Class

        ''' <summary>
        ''' The members the underlying storage object must provide. The getter and setter
        ''' delegates go through them. Collections are plain IEnumerable here and are typed only
        ''' by the wrappers on the entity side.
        ''' </summary>
        Public Interface IImplementation : Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read-write, because _Id_SetImplementationValue assigns it. The same holds for
            ''' RowVersion, Name, Prefix and Number below.
            ''' </summary>
            Property [Id]() As Integer
            Property [RowVersion]() As Byte()
            Property [Name]() As String
            Property [Prefix]() As String
            ''' <summary>
            ''' The nullable Double here must match the Number entry and the entity property, or the
            ''' get and set delegates would not compile.
            ''' </summary>
            Property [Number]() As System.Nullable(Of Double)
            ''' <summary>
            ''' Read-only, in line with the entity-side collection properties, which have no setter
            ''' either. The element type is not fixed here.
            ''' </summary>
            ReadOnly Property Patientnummer() As System.Collections.IEnumerable
            ''' <summary>
            ''' Read by _NumbersGarant_GetEntityCollection.
            ''' </summary>
            ReadOnly Property NumbersGarant() As System.Collections.IEnumerable
            ''' <summary>
            ''' Read by _MitarbeiterNumbers_GetEntityCollection.
            ''' </summary>
            ReadOnly Property MitarbeiterNumbers() As System.Collections.IEnumerable
            ''' <summary>
            ''' Read by _MedikamenteNumbers_GetEntityCollection.
            ''' </summary>
            ReadOnly Property MedikamenteNumbers() As System.Collections.IEnumerable
            ''' <summary>
            ''' Read by _ReOffKopfCollection_GetEntityCollection.
            ''' </summary>
            ReadOnly Property ReOffKopfCollection() As System.Collections.IEnumerable
        End Interface

    End Class

End Class
