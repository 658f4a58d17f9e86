' Defines an entity with integer Id and Labor, a byte-array RowVersion, a string Bezeichnung, a
' nullable Boolean Versicherung, and two related collections of ModusLaborChild and ModusTarif.
' Every public property on ModusLabor is a thin wrapper that hands a shared entry from
' PropertySetProperties to EntityDetails, which does the actual read or write. The nested
' DetailsClass holds one per-instance Data field behind each entry. Each entry is built from
' shared delegates: a stub that passes the matching Data field to a framework callback, plus
' read-only, validate, get/set-implementation and change hooks, or, for collections,
' referenced-entity and collection getters. The static constructor of DetailsClass registers the
' entity's create, created and save hooks and forces PropertySetProperties to initialize, so every
' entry exists before any instance reads a property.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

''' <summary>
''' No Documentation Found.
''' </summary>
<GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class ModusLabor
    Inherits EntityObject(Of ModusLabor, ModusLabor.DetailsClass)

    ''' <summary>
    ''' The parameterless constructor passes Nothing as the entity set, so both constructors share
    ''' one initialization path in the overload below.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyClass.New(Nothing)
    End Sub

    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal entitySet As EntitySet(Of ModusLabor))
        ' The base constructor receives the set first, and only then are the details set up for
        ' this instance. Because the parameterless constructor chains here, every ModusLabor goes
        ' through the Initialize call.
        MyBase.New(entitySet)
        EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).Initialize(Me)
    End Sub

    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            ' Returns the shared current application object, which is the same for every entity
            ' rather than tied to this one.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' Walks from this entity to its details, then to the entity set those details belong
            ' to, then to that set's own details, its data service, and that service's data
            ' workspace. The result is cast to the application's DataWorkspace type.
            Return CType(CType(CType(CType(Me, Global.Microsoft.LightSwitch.Framework.Base.ObjectWithDetails(Of Global.LightSwitchApplication.ModusLabor, Global.LightSwitchApplication.ModusLabor.DetailsClass)).Details, Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Global.LightSwitchApplication.ModusLabor, Global.LightSwitchApplication.ModusLabor.DetailsClass)).EntitySet, Global.Microsoft.LightSwitch.Framework.Base.ObjectWithDetails(Of Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ModusLabor), Global.Microsoft.LightSwitch.Details.Framework.EntitySetDetails(Of Global.LightSwitchApplication.ModusLabor))).Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Property Id() As Integer
        Get
            ' The value is not held in a field of ModusLabor. It is read through EntityDetails
            ' using the shared Id entry, which reaches the _Id Data field of DetailsClass via
            ' _Id_Stub.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' Writes take the same route as reads. The Id entry also carries the read-only,
            ' validate and change hooks defined in PropertySetProperties.
            EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute(), _
     EditorBrowsable(EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' RowVersion is marked EditorBrowsable Advanced, which hides it from ordinary member
            ' listings, but it is read and written through its entry exactly like the other scalar
            ' properties.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Property Bezeichnung() As String
        Get
            ' Bezeichnung is a String, so Nothing is a possible value. The wrapper passes it
            ' through to the entry unchanged.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Property Versicherung() As Boolean?
        Get
            ' Versicherung is Boolean?, so Nothing is a third state that differs from False.
            ' Callers must check HasValue before using it as a plain Boolean.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of Boolean?)(Me, DetailsClass.PropertySetProperties.Versicherung)
        End Get
        Set(ByVal value As Boolean?)
            EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).SetValue(Of Boolean?)(Me, DetailsClass.PropertySetProperties.Versicherung, value)
        End Set
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public Property Labor() As Integer
        Get
            ' Labor is a plain Integer. Unlike Versicherung, it has no null state at this level.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Labor)
        End Get
        Set(ByVal value As Integer)
            EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Labor, value)
        End Set
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ModusLaborChildCollection() As EntityCollection(Of ModusLaborChild)
        Get
            ' The collection is fetched with GetValue using the collection entry. There is no
            ' setter, so related ModusLaborChild rows are changed through the returned
            ' EntityCollection, not by replacing it.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of ModusLaborChild)(Me, DetailsClass.PropertySetProperties.ModusLaborChildCollection)
        End Get
    End Property

    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ModusLaborChildCollectionQuery() As IDataServiceQueryable(Of ModusLaborChild)
        Get
            ' Uses the same entry as ModusLaborChildCollection but calls GetQuery, which returns
            ' an IDataServiceQueryable. Callers can compose a query over the related rows instead
            ' of working with the EntityCollection.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetQuery(Of ModusLaborChild)(Me, DetailsClass.PropertySetProperties.ModusLaborChildCollection)
        End Get
    End Property

    ''' <summary>
    ''' No Documentation Found.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ModusTarifCollection() As EntityCollection(Of ModusTarif)
        Get
            ' Same pattern as ModusLaborChildCollection, but for the related ModusTarif rows.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetValue(Of ModusTarif)(Me, DetailsClass.PropertySetProperties.ModusTarifCollection)
        End Get
    End Property

    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ModusTarifCollectionQuery() As IDataServiceQueryable(Of ModusTarif)
        Get
            ' Gives a queryable view over the same ModusTarif relationship, built from the
            ' ModusTarifCollection entry.
            Return EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).GetQuery(Of ModusTarif)(Me, DetailsClass.PropertySetProperties.ModusTarifCollection)
        End Get
    End Property

    ''' <summary>
    ''' This class is used internally in the entity's implementation.
    ''' It should not be used directly.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DebuggerNonUserCodeAttribute(), _
     EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of ModusLabor, ModusLabor.DetailsClass, ModusLabor.DetailsClass.IImplementation, ModusLabor.DetailsClass.PropertySet, EntityCommandSet(Of ModusLabor, ModusLabor.DetailsClass), EntityMethodSet(Of ModusLabor, ModusLabor.DetailsClass))

        ''' <summary>
        ''' One shared entry per type, assigned once in the static constructor. It binds the create,
        ''' created and allow-save-with-errors functions below.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ModusLaborEntry As EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).Entry

        ''' <summary>
        ''' Per-instance storage for the Id entry. In this class, the only code that hands it out is
        ''' _Id_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data

        ''' <summary>
        ''' Per-instance storage for the RowVersion entry, reached through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()).Data

        ''' <summary>
        ''' Per-instance storage for the Bezeichnung entry, reached through _Bezeichnung_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance storage for the Versicherung entry, reached through _Versicherung_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Versicherung As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?).Data

        ''' <summary>
        ''' Per-instance storage for the Labor entry, reached through _Labor_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Labor As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data

        ''' <summary>
        ''' Per-instance data for the ModusLaborChild relationship. It is also passed to
        ''' GetReferencedEntities together with the collection entry.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModusLaborChildCollection As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild).Data

        ''' <summary>
        ''' Per-instance data for the ModusTarif relationship, used by _ModusTarifCollection_Stub
        ''' and _ModusTarifCollection_GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModusTarifCollection As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif).Data

        ''' <summary>
        ''' Builds the entity through the entity-set constructor, so a ModusLabor created by this
        ''' hook also runs Initialize and belongs to the set es.
        ''' </summary>
        Private Shared Function __ModusLabor_CreateNew(ByVal es As EntitySet(Of ModusLabor)) As ModusLabor
            Return New ModusLabor(es)
        End Function

        ''' <summary>
        ''' Receives each newly created ModusLabor. Its body is empty, so a new entity keeps
        ''' whatever starting values its property entries give it.
        ''' </summary>
        Private Shared Sub __ModusLabor_Created(ByVal e As ModusLabor)
        End Sub

        ''' <summary>
        ''' Returns False for every entity, whatever its contents. This value is what the type entry
        ''' receives as its allow-save-with-errors answer.
        ''' </summary>
        Private Shared Function __ModusLabor_AllowSaveWithErrors(ByVal e As ModusLabor) As Boolean
            Dim result As Boolean = False
            Return result
        End Function

        Shared Sub New()
            ' Binds the three shared functions above into the type entry once per type, before any
            ' DetailsClass instance is used.
            __ModusLaborEntry = New EntityDetails(Of ModusLabor, ModusLabor.DetailsClass).Entry(AddressOf __ModusLabor_CreateNew, AddressOf __ModusLabor_Created, AddressOf __ModusLabor_AllowSaveWithErrors)
            ' Reading one shared field of PropertySetProperties makes its shared initializers run
            ' as part of this class's static setup. That way every property entry exists once
            ' DetailsClass is ready. The local initializeEntry is never read; the access itself is the point.
            Dim initializeEntry As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Entry = PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Does no work itself. Each Data field starts at its type's default until the framework
        ''' fills it through the stubs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Overloads re-exposes the base Commands under its concrete EntityCommandSet type, so
        ''' callers need no cast. It returns exactly what the base holds.
        ''' </summary>
        Public Overloads ReadOnly Property Commands() As EntityCommandSet(Of ModusLabor, ModusLabor.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Re-exposes the base Methods with the concrete EntityMethodSet type, again without any
        ''' added logic.
        ''' </summary>
        Public Overloads ReadOnly Property Methods() As EntityMethodSet(Of ModusLabor, ModusLabor.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base Properties typed as this entity's PropertySet, which gives access to
        ''' the named property objects below.
        ''' </summary>
        Public Overloads ReadOnly Property Properties() As ModusLabor.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' This class contains properties specific to ModusLabor.
        ''' </summary>
        <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
         DebuggerNonUserCodeAttribute(), _
         EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of ModusLabor, ModusLabor.DetailsClass)

            ''' <summary>
            ''' Adds no state of its own. Each accessor below looks up its item in the base set by a
            ''' shared entry key.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Id
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the item stored under the Id
                    ' entry is not an EntityStorageProperty of Integer.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Id), EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' RowVersion
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte())
                Get
                    ' Looks up the RowVersion item by its entry. The result is Nothing if the
                    ' stored item has a different type.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RowVersion), EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Bezeichnung
            ''' </summary>
            Public ReadOnly Property Bezeichnung() As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String)
                Get
                    ' Looks up the Bezeichnung item by its entry, with the same TryCast behavior
                    ' as the other accessors.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Bezeichnung), EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Versicherung
            ''' </summary>
            Public ReadOnly Property Versicherung() As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?)
                Get
                    ' Looks up the Versicherung item. Note that the generic argument is Boolean?,
                    ' which must match the entry's type for TryCast to succeed.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Versicherung), EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?))
                End Get
            End Property

            ''' <summary>
            ''' Labor
            ''' </summary>
            Public ReadOnly Property Labor() As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer)
                Get
                    ' Looks up the Labor item by its entry.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Labor), EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' ModusLaborChildCollection
            ''' </summary>
            Public ReadOnly Property ModusLaborChildCollection() As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild)
                Get
                    ' Collection accessors return an EntityCollectionProperty rather than a
                    ' storage property, because the entry registered for this name is a collection
                    ' entry.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ModusLaborChildCollection), EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild))
                End Get
            End Property

            ''' <summary>
            ''' ModusTarifCollection
            ''' </summary>
            Public ReadOnly Property ModusTarifCollection() As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif)
                Get
                    ' Looks up the ModusTarif collection item by its entry.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ModusTarifCollection), EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif))
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Holds one shared entry per property. The same objects are the keys used by the entity's
        ''' getters and setters, by PropertySet's lookups, and by GetReferencedEntities. Renaming or
        ''' reordering one entry without its matching delegates would break that link.
        ''' </summary>
        <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
           DebuggerNonUserCodeAttribute(), _
           EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Each scalar entry is built from the property name, a stub wrapping the matching Data
            ''' field, and five hooks in this order: compute read-only, validate, get implementation
            ''' value, set implementation value, and value changed.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Entry("Id", New DetailsStub(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Same construction as Id, with Byte() as the value type and the _RowVersion_
            ''' delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Same construction as Id, with String as the value type and the _Bezeichnung_
            ''' delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String).Entry = New EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String).Entry("Bezeichnung", New DetailsStub(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)

            ''' <summary>
            ''' Same construction as Id, with Boolean? as the value type and the _Versicherung_
            ''' delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Versicherung As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?).Entry = New EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?).Entry("Versicherung", New DetailsStub(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?).Data)(AddressOf _Versicherung_Stub), AddressOf _Versicherung_ComputeIsReadOnly, AddressOf _Versicherung_Validate, AddressOf _Versicherung_GetImplementationValue, AddressOf _Versicherung_SetImplementationValue, AddressOf _Versicherung_OnValueChanged)

            ''' <summary>
            ''' Same construction as Id, with Integer and the _Labor_ delegates. It shares the value
            ''' type with Id but has its own Data field and hooks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor As EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Entry("Labor", New DetailsStub(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data)(AddressOf _Labor_Stub), AddressOf _Labor_ComputeIsReadOnly, AddressOf _Labor_Validate, AddressOf _Labor_GetImplementationValue, AddressOf _Labor_SetImplementationValue, AddressOf _Labor_OnValueChanged)

            ''' <summary>
            ''' A collection entry takes only three things: the name, the stub, and two getters for
            ''' referenced entities and the underlying collection. It has no read-only, validate or
            ''' change hooks, which matches the entity exposing no setter for it.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusLaborChildCollection As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild).Entry = New EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild).Entry("ModusLaborChildCollection", New DetailsStub(Of ModusLabor.DetailsClass, EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild).Data)(AddressOf _ModusLaborChildCollection_Stub), AddressOf _ModusLaborChildCollection_GetReferencedEntities, AddressOf _ModusLaborChildCollection_GetEntityCollection)

            ''' <summary>
            ''' Same construction as the ModusLaborChild entry, but for ModusTarif.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusTarifCollection As EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif).Entry = New EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif).Entry("ModusTarifCollection", New DetailsStub(Of ModusLabor.DetailsClass, EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif).Data)(AddressOf _ModusTarifCollection_Stub), AddressOf _ModusTarifCollection_GetReferencedEntities, AddressOf _ModusTarifCollection_GetEntityCollection)

            ''' <summary>
            ''' Has no members to set up. All state lives in the shared fields above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Forwards the details object d, its own _Id Data field, and sf unchanged to the
            ''' callback c. This is how the shared entry reaches per-instance storage without
            ''' knowing the field itself.
            ''' </summary>
            Private Shared Sub _Id_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this hook never marks Id as read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As ModusLabor) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r, so no result comes from this hook for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate( _
            ByVal e As ModusLabor, _
            ByVal r As EntityValidationResultsBuilder _
            )
            End Sub

            ''' <summary>
            ''' Reads from ImplementationEntity, which is the IImplementation object, rather than
            ''' from the _Id Data field. These are the two separate storage paths the entry can use.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As ModusLabor.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes v directly to the implementation object's Id, without going through the
            ''' validate or change hooks.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As ModusLabor.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Called with the entity after Id changes. Its body is empty, so no other value is
            ''' updated in response.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged( _
            ByVal e As ModusLabor _
            )
            End Sub

            ''' <summary>
            ''' Same pattern as _Id_Stub: it hands this instance's _RowVersion Data and sf to c.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Byte()).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As ModusLabor) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate( _
            ByVal e As ModusLabor, _
            ByVal r As EntityValidationResultsBuilder _
            )
            End Sub

            ''' <summary>
            ''' Returns the array reference that ImplementationEntity.RowVersion gives back.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As ModusLabor.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores v on the implementation object as given, including Nothing.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As ModusLabor.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged( _
            ByVal e As ModusLabor _
            )
            End Sub

            ''' <summary>
            ''' Hands this instance's _Bezeichnung Data to the callback.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, String).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._Bezeichnung, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so Bezeichnung is never read-only through this hook.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As ModusLabor) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r, so neither a Nothing value nor an empty Bezeichnung produces a
            ''' result here.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate( _
            ByVal e As ModusLabor, _
            ByVal r As EntityValidationResultsBuilder _
            )
            End Sub

            ''' <summary>
            ''' Reads Bezeichnung from the implementation object.
            ''' </summary>
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As ModusLabor.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function

            ''' <summary>
            ''' Passes v to the implementation object unchanged, whether it is Nothing or empty.
            ''' </summary>
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As ModusLabor.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Bezeichnung = v
            End Sub

            Private Shared Sub _Bezeichnung_OnValueChanged( _
            ByVal e As ModusLabor _
            )
            End Sub

            ''' <summary>
            ''' Hands this instance's _Versicherung Data to the callback.
            ''' </summary>
            Private Shared Sub _Versicherung_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Boolean?).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._Versicherung, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Versicherung_ComputeIsReadOnly(ByVal e As ModusLabor) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r for Versicherung.
            ''' </summary>
            Private Shared Sub _Versicherung_Validate( _
            ByVal e As ModusLabor, _
            ByVal r As EntityValidationResultsBuilder _
            )
            End Sub

            ''' <summary>
            ''' Returns the nullable value as the implementation holds it, so Nothing stays Nothing
            ''' rather than becoming False.
            ''' </summary>
            Private Shared Function _Versicherung_GetImplementationValue(ByVal d As ModusLabor.DetailsClass) As Boolean?
                Return d.ImplementationEntity.Versicherung
            End Function

            ''' <summary>
            ''' Stores v, including Nothing, on the implementation object.
            ''' </summary>
            Private Shared Sub _Versicherung_SetImplementationValue(ByVal d As ModusLabor.DetailsClass, ByVal v As Boolean?)
                d.ImplementationEntity.Versicherung = v
            End Sub

            Private Shared Sub _Versicherung_OnValueChanged( _
            ByVal e As ModusLabor _
            )
            End Sub

            ''' <summary>
            ''' Hands this instance's _Labor Data to the callback.
            ''' </summary>
            Private Shared Sub _Labor_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityStorageProperty(Of ModusLabor, ModusLabor.DetailsClass, Integer).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._Labor, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Labor_ComputeIsReadOnly(ByVal e As ModusLabor) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r, so any Integer, including 0 and negative values, passes this
            ''' hook.
            ''' </summary>
            Private Shared Sub _Labor_Validate( _
            ByVal e As ModusLabor, _
            ByVal r As EntityValidationResultsBuilder _
            )
            End Sub

            ''' <summary>
            ''' Reads Labor from the implementation object.
            ''' </summary>
            Private Shared Function _Labor_GetImplementationValue(ByVal d As ModusLabor.DetailsClass) As Integer
                Return d.ImplementationEntity.Labor
            End Function

            ''' <summary>
            ''' Writes v to the implementation object's Labor.
            ''' </summary>
            Private Shared Sub _Labor_SetImplementationValue(ByVal d As ModusLabor.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Labor = v
            End Sub

            Private Shared Sub _Labor_OnValueChanged( _
            ByVal e As ModusLabor _
            )
            End Sub

            ''' <summary>
            ''' Hands this instance's _ModusLaborChildCollection Data to the callback, as the scalar
            ''' stubs do.
            ''' </summary>
            Private Shared Sub _ModusLaborChildCollection_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusLaborChild).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._ModusLaborChildCollection, sf)
            End Sub

            ''' <summary>
            ''' Inside this class, the bare name ModusLaborChildCollection binds to the shared entry
            ''' field, not to the entity property. The entry and d's own Data are passed together,
            ''' and the result comes from d.GetReferencedEntities.
            ''' </summary>
            Private Shared Function _ModusLaborChildCollection_GetReferencedEntities(ByVal d As ModusLabor.DetailsClass) As IEnumerable(Of ModusLaborChild)
                Return d.GetReferencedEntities(Of ModusLaborChild, ModusLaborChild.DetailsClass)(ModusLaborChildCollection, d._ModusLaborChildCollection)
            End Function

            ''' <summary>
            ''' Returns the implementation's collection as a non-generic IEnumerable, which matches
            ''' the IImplementation member type.
            ''' </summary>
            Private Shared Function _ModusLaborChildCollection_GetEntityCollection(ByVal d As ModusLabor.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ModusLaborChildCollection
            End Function

            ''' <summary>
            ''' Hands this instance's _ModusTarifCollection Data to the callback.
            ''' </summary>
            Private Shared Sub _ModusTarifCollection_Stub( _
                                 ByVal c As DetailsCallback(Of ModusLabor.DetailsClass, EntityCollectionProperty(Of ModusLabor, ModusLabor.DetailsClass, ModusTarif).Data), _
                                 ByVal d As ModusLabor.DetailsClass, _
                                 ByVal sf As Object _
                                 )
                c(d, d._ModusTarifCollection, sf)
            End Sub

            ''' <summary>
            ''' Here too, ModusTarifCollection resolves to the shared entry in this class. It is
            ''' passed along with the per-instance Data.
            ''' </summary>
            Private Shared Function _ModusTarifCollection_GetReferencedEntities(ByVal d As ModusLabor.DetailsClass) As IEnumerable(Of ModusTarif)
                Return d.GetReferencedEntities(Of ModusTarif, ModusTarif.DetailsClass)(ModusTarifCollection, d._ModusTarifCollection)
            End Function

            ''' <summary>
            ''' Returns the implementation object's ModusTarifCollection as a non-generic
            ''' IEnumerable.
            ''' </summary>
            Private Shared Function _ModusTarifCollection_GetEntityCollection(ByVal d As ModusLabor.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ModusTarifCollection
            End Function

        End Class

        ''' <summary>
        ''' The storage shape that the get- and set-implementation delegates read and write through
        ''' ImplementationEntity. A type that implements it must supply every member below, with
        ''' matching types.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read and written by _Id_GetImplementationValue and _Id_SetImplementationValue.
            ''' </summary>
            Property Id As Integer

            Property RowVersion As Byte()

            Property Bezeichnung As String

            ''' <summary>
            ''' Boolean? here must match the Versicherung entry type, or the implementation-value
            ''' delegates would not compile.
            ''' </summary>
            Property Versicherung As Boolean?

            Property Labor As Integer

            ''' <summary>
            ''' Read-only and non-generic. Only _ModusLaborChildCollection_GetEntityCollection reads
            ''' it, and nothing here assigns it.
            ''' </summary>
            ReadOnly Property ModusLaborChildCollection As System.Collections.IEnumerable

            ''' <summary>
            ''' Read-only and non-generic. It is returned by
            ''' _ModusTarifCollection_GetEntityCollection.
            ''' </summary>
            ReadOnly Property ModusTarifCollection As System.Collections.IEnumerable

        End Interface

    End Class

End Class
