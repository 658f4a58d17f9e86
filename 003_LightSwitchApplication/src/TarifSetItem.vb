' Defines a LightSwitch entity whose public properties keep no data on the object itself. Each
' getter and setter passes a shared per-property Entry to EntityDetails, which holds per-instance
' state in the nested DetailsClass and reaches the backing object through IImplementation.
' PropertySetProperties builds one Entry per entity property when its type initializes, wiring
' delegates for storage access, read-only checks, validation and change notification. PropertySet
' looks those entries up to hand out typed property objects. Reference properties convert between
' raw IEntityImplementation values and wrapper entities, and the child collection is offered both
' loaded and as a query.
Imports System.CodeDom.Compiler

''' <summary>
''' Sealed wrapper over EntityObject. The two generic arguments bind this type to its own
''' DetailsClass, so the shared EntityDetails helpers used below are typed to this entity and its
''' details class. The class declares no instance fields; all property state lives in DetailsClass.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class TarifSetItem

    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of TarifSetItem, TarifSetItem.DetailsClass)

#Region "Constructors"

    ''' <summary>
    ''' Parameterless constructor for callers that have no entity set. It delegates to the overload
    ''' so there is a single initialization path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New()

        ' Nothing is forwarded as the entity set, so both constructors share the same base call
        ' and the same Initialize step.
        Me.New(Nothing)

    End Sub

    ''' <summary>
    ''' Overload used by the factory delegate __TarifSetItem_CreateNew, which passes the entity set
    ''' that asks for a new instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of TarifSetItem))

        ' The base EntityObject constructor runs first, so Initialize receives a fully
        ' base-constructed object.
        MyBase.New(entitySet)

        ' Sets up the details for this instance. Every property accessor below goes through
        ' EntityDetails with Me, so this step has to come before any property access on the new
        ' object.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).Initialize(Me)

    End Sub

#End Region

#Region "Access to the parent DataWorkspace"

    ''' <summary>
    ''' Private accessor for the running application, typed to this project's DataWorkspace. It
    ''' reads a shared value and does not depend on which entity set this object belongs to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get

            Return LightSwitchApplication.Application.Current

        End Get
    End Property

    ''' <summary>
    ''' Private accessor for the data workspace that owns this entity. It is found by walking from
    ''' the entity to its set, then to the set's data service, then to that service's workspace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get

            ' CType converts the framework's workspace reference to this project's DataWorkspace
            ' type. A workspace of another type raises InvalidCastException, and a Nothing
            ' anywhere in the Details chain raises NullReferenceException.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)

        End Get
    End Property

#End Region

#Region "Entity Properties"

    ''' <summary>
    ''' Integer key property. Reads and writes are routed by the entry object, not by name, so the
    ''' getter and setter both pass PropertySetProperties.Id.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Id() As Integer
        Get
            ' The Id entry carries _Id_GetImplementationValue, which reads
            ' d.ImplementationEntity.Id, so the value comes from the backing implementation
            ' object.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The same entry carries _Id_ComputeIsReadOnly, which returns False, so this class
            ' never marks Id read-only. _Id_SetImplementationValue stores the value on the
            ' implementation entity.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Byte-array property marked EditorBrowsable Advanced, which hides it from IntelliSense lists
    ''' that show only common members. It is still public and settable.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Property RowVersion() As Byte()
        Get
            ' Values pass through as Byte() references; no code here copies the array or compares
            ' its contents.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only in the public API: there is no setter, and its entry is an EntityComputedProperty.
    ''' The value is therefore produced by a compute delegate rather than read from the
    ''' implementation entity.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property Zusammenfassung() As String
        Get
            ' The compute delegate for this entry is _Zusammenfassung_ComputeValue, which returns
            ' Nothing for any entity, so this getter yields Nothing.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Zusammenfassung)
        End Get
    End Property

    ''' <summary>
    ''' String property backed by Erfassungscode on the implementation entity. Nothing and empty
    ''' strings both pass through, since _Erfassungscode_Validate adds no results.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Erfassungscode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set(ByVal value As String)
            ' Setting Erfassungscode = "X" passes "X" and the Erfassungscode entry to SetValue.
            ' That entry's _Erfassungscode_SetImplementationValue assigns "X" to
            ' ImplementationEntity.Erfassungscode, and its _Erfassungscode_OnValueChanged hook is
            ' empty.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property

    ''' <summary>
    ''' Another pass-through string property. The entry chosen in its accessors,
    ''' PropertySetProperties.Tarifcode, is what links it to ImplementationEntity.Tarifcode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Tarifcode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tarifcode)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tarifcode, value)
        End Set
    End Property

    ''' <summary>
    ''' First of four string properties (Leistung_D, Leistung_F, Leistung_I, Leistung_E) that share
    ''' one shape and differ only in the entry passed. Copying one to add another means changing the
    ''' entry in both accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Leistung_D() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property

    ''' <summary>
    ''' Pass-through string property bound to the Leistung_F entry; it has no validation or change
    ''' hook of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Leistung_F() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property

    ''' <summary>
    ''' Pass-through string property bound to the Leistung_I entry. As with its siblings, no code in
    ''' this class checks a value set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Leistung_I() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set(ByVal value As String)
            ' A setter that passed a sibling's entry, such as Leistung_E, would write that
            ' sibling's value instead, because routing depends only on the entry object.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property

    ''' <summary>
    ''' Pass-through string property bound to the Leistung_E entry, the last of the four sibling
    ''' properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Leistung_E() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property

    ''' <summary>
    ''' String-typed property bound to the Tp_Position entry; no parsing or format check happens
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Tp_Position() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tp_Position)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tp_Position, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal property bound to Tp_Fr_Proz. This class performs no rounding or range check, so a
    ''' value such as 7.7D or -1D reaches the implementation entity as given; being Decimal, it
    ''' cannot be Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Tp_Fr_Proz() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tp_Fr_Proz)
        End Get
        Set(ByVal value As Decimal)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Tp_Fr_Proz, value)
        End Set
    End Property

    ''' <summary>
    ''' Reference to one related Subtotal entity. Unlike the scalar properties, its entry is an
    ''' EntityReferenceProperty, whose delegates translate between the implementation entity's raw
    ''' IEntityImplementation value and the Subtotal wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Subtotal() As Subtotal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Subtotal)
        End Get
        Set(ByVal value As Subtotal)
            ' Assigning a Subtotal wrapper ends in _Subtotal_SetImplementationValue. That method
            ' hands the wrapper to DetailsClass.SetImplementationValue together with a lambda that
            ' writes into i.Subtotal.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.Subtotal, value)
        End Set
    End Property

    ''' <summary>
    ''' Reference to one related MWST entity, built on the same EntityReferenceProperty pattern as
    ''' Subtotal but with its own entry and _MWST delegates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property MWST() As MWST
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.MWST)
        End Get
        Set(ByVal value As MWST)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).SetValue(Me, TarifSetItem.DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property

    ''' <summary>
    ''' Related TarifChildSetItem entities as an EntityCollection. There is no setter, so the
    ''' collection object cannot be replaced from here; its contents come through the
    ''' TarifChildSetItem collection entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property TarifChildSetItem() As Microsoft.LightSwitch.Framework.EntityCollection(Of TarifChildSetItem)
        Get
            ' GetValue(Of TarifChildSetItem) is the collection overload. It uses the same entry as
            ' TarifChildSetItemQuery, so both views describe one navigation property.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetValue(Of TarifChildSetItem)(Me, TarifSetItem.DetailsClass.PropertySetProperties.TarifChildSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Queryable form of the same navigation, typed IDataServiceQueryable instead of
    ''' EntityCollection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property TarifChildSetItemQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of TarifChildSetItem)
        Get
            ' GetQuery receives the collection entry itself; PropertySetProperties holds no
            ' separate query entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).GetQuery(Of TarifChildSetItem)(Me, TarifSetItem.DetailsClass.PropertySetProperties.TarifChildSetItem)
        End Get
    End Property

#End Region

#Region "DetailsClass"

    ''' <summary>
    ''' Per-entity details object holding one Data field per property, which the Stub delegates
    ''' expose to the framework. Its six base type arguments name this entity, itself,
    ''' IImplementation, PropertySet, and the command and method sets.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCodeAttribute>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass

        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass, TarifSetItem.DetailsClass.IImplementation, TarifSetItem.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifSetItem, TarifSetItem.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifSetItem, TarifSetItem.DetailsClass))

        ''' <summary>
        ''' Shared constructor, run once before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()

            ' The local is never read again. Its only effect is to touch PropertySetProperties.Id,
            ' which makes the runtime initialize PropertySetProperties and build all of its shared
            ' Entry objects before DetailsClass goes into use.
            Dim initializeEntry As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer).Entry = TarifSetItem.DetailsClass.PropertySetProperties.Id

        End Sub

#Region "DetailsClass construction & initialization"

        ''' <summary>
        ''' Entity-level entry pairing three delegates: a factory that builds new instances for an
        ''' entity set, a hook run after creation, and the AllowSaveWithErrors check. Being Private
        ''' Shared ReadOnly, it is created once for the type.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __TarifSetItemEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).Entry = _
            New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifSetItem, TarifSetItem.DetailsClass).Entry( _
                AddressOf __TarifSetItem_CreateNew, _
                AddressOf __TarifSetItem_Created, _
                AddressOf __TarifSetItem_AllowSaveWithErrors)

        ''' <summary>
        ''' Per-instance storage data for Id. Like the other fields in this region it is private,
        ''' hidden from the debugger, and reached by the framework only through the Stub delegates
        ''' in PropertySetProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte()).Data

        ''' <summary>
        ''' Computed-property data for Zusammenfassung, typed EntityComputedProperty.Data rather
        ''' than storage data to match its computed entry.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Zusammenfassung As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Tp_Position As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Tp_Fr_Proz As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal).Data

        ''' <summary>
        ''' Reference-property data for Subtotal. This field is passed to GetImplementationValue,
        ''' SetImplementationValue and RefreshNavigationProperty in the Subtotal delegates, so all
        ''' three share its state.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Subtotal As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal).Data

        ''' <summary>
        ''' MWST's reference data, used the same way by the three _MWST delegates that read, write
        ''' and refresh it.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST).Data

        ''' <summary>
        ''' Collection-property data, passed to GetReferencedEntities by
        ''' _TarifChildSetItem_GetReferencedEntities.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _TarifChildSetItem As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem).Data

        ''' <summary>
        ''' Factory delegate in __TarifSetItemEntry. It builds a wrapper bound to the given entity
        ''' set by calling the public entitySet constructor, which also runs Initialize.
        ''' </summary>
        Private Shared Function __TarifSetItem_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of TarifSetItem)) _
            As TarifSetItem

            Return New TarifSetItem(es)

        End Function

        ''' <summary>
        ''' Post-creation hook. Its body is empty, so a newly created entity gets no extra defaults
        ''' from this class.
        ''' </summary>
        Private Shared Sub __TarifSetItem_Created(ByVal e As TarifSetItem)

        End Sub

        ''' <summary>
        ''' Answers False for every entity without looking at e, so this hook allows no instance of
        ''' this type to save with errors.
        ''' </summary>
        Private Shared Function __TarifSetItem_AllowSaveWithErrors(ByVal e As TarifSetItem) _
            As Boolean

            Return False

        End Function

        ''' <summary>
        ''' Parameterless constructor that sets nothing, so every Data field starts at its type's
        ''' default value.
        ''' </summary>
        Public Sub New()
        End Sub

#End Region

#Region "PropertySet nested class"

        ''' <summary>
        ''' Shadows re-exposes the base Commands with the concrete command-set type, so callers need
        ''' no cast; it returns the same object as MyBase.Commands.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifSetItem, TarifSetItem.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for Methods, with no behavior beyond the narrower return type.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifSetItem, TarifSetItem.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        ''' <summary>
        ''' Returns MyBase.Properties typed as PropertySet, giving access to typed property objects
        ''' such as Properties.Tarifcode.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As TarifSetItem.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed view over the properties of one entity's details. Each member looks up the
        ''' matching shared entry through GetItem and casts the result to the concrete property
        ''' type, so callers reach Properties.Id, Properties.Subtotal and so on without handling
        ''' entries.
        ''' </summary>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
        Public NotInheritable Class PropertySet

            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of TarifSetItem, TarifSetItem.DetailsClass)

            Public Sub New()
            End Sub

            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing when GetItem's result is not the
                    ' expected EntityStorageProperty(Of ..., Integer). A mismatch between entry
                    ' and property type therefore shows up here as Nothing.
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Computed rather than storage type, matching how the Zusammenfassung entry is
            ''' declared. The cast types in this class have to follow the entry types in
            ''' PropertySetProperties.
            ''' </summary>
            Public ReadOnly Property Zusammenfassung() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Zusammenfassung), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Tarifcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Tarifcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_F() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Leistung_F), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_I() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Leistung_I), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_E() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Leistung_E), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Tp_Position() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Tp_Position), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The Decimal type argument has to match the Tp_Fr_Proz entry's own Decimal argument
            ''' for the cast to succeed.
            ''' </summary>
            Public ReadOnly Property Tp_Fr_Proz() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Tp_Fr_Proz), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' Reference property type for Subtotal; MWST below uses the same type with its own
            ''' argument.
            ''' </summary>
            Public ReadOnly Property Subtotal() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.Subtotal), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal))
                End Get
            End Property

            Public ReadOnly Property MWST() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.MWST), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST))
                End Get
            End Property

            ''' <summary>
            ''' Collection property type, the only EntityCollectionProperty in this set.
            ''' </summary>
            Public ReadOnly Property TarifChildSetItem() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem)
                Get
                    Return TryCast(MyBase.GetItem(TarifSetItem.DetailsClass.PropertySetProperties.TarifChildSetItem), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Holds one Shared ReadOnly entry per property, created once when the type initializes.
        ''' Each entry is named by a string spelled like the public property and carries delegates
        ''' to the private shared methods further down. The entity accessors, PropertySet and
        ''' DetailsClass all refer to these same objects.
        ''' </summary>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Storage entry for Id. Its six delegates are, in order: Stub, ComputeIsReadOnly,
            ''' Validate, GetImplementationValue, SetImplementationValue and OnValueChanged. Every
            ''' storage entry below follows this order.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer).Entry( _
                    "Id", _
                    AddressOf _Id_Stub, _
                    AddressOf _Id_ComputeIsReadOnly, _
                    AddressOf _Id_Validate, _
                    AddressOf _Id_GetImplementationValue, _
                    AddressOf _Id_SetImplementationValue, _
                    AddressOf _Id_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte()).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte()).Entry( _
                    "RowVersion", _
                    AddressOf _RowVersion_Stub, _
                    AddressOf _RowVersion_ComputeIsReadOnly, _
                    AddressOf _RowVersion_Validate, _
                    AddressOf _RowVersion_GetImplementationValue, _
                    AddressOf _RowVersion_SetImplementationValue, _
                    AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Computed entry with only three delegates: Stub, Validate and ComputeValue. It has no
            ''' read-only check and no implementation getter or setter, and IImplementation declares
            ''' no Zusammenfassung member.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Zusammenfassung As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Zusammenfassung", _
                    AddressOf _Zusammenfassung_Stub, _
                    AddressOf _Zusammenfassung_Validate, _
                    AddressOf _Zusammenfassung_ComputeValue)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Erfassungscode", _
                    AddressOf _Erfassungscode_Stub, _
                    AddressOf _Erfassungscode_ComputeIsReadOnly, _
                    AddressOf _Erfassungscode_Validate, _
                    AddressOf _Erfassungscode_GetImplementationValue, _
                    AddressOf _Erfassungscode_SetImplementationValue, _
                    AddressOf _Erfassungscode_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Tarifcode", _
                    AddressOf _Tarifcode_Stub, _
                    AddressOf _Tarifcode_ComputeIsReadOnly, _
                    AddressOf _Tarifcode_Validate, _
                    AddressOf _Tarifcode_GetImplementationValue, _
                    AddressOf _Tarifcode_SetImplementationValue, _
                    AddressOf _Tarifcode_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Leistung_D", _
                    AddressOf _Leistung_D_Stub, _
                    AddressOf _Leistung_D_ComputeIsReadOnly, _
                    AddressOf _Leistung_D_Validate, _
                    AddressOf _Leistung_D_GetImplementationValue, _
                    AddressOf _Leistung_D_SetImplementationValue, _
                    AddressOf _Leistung_D_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Leistung_F", _
                    AddressOf _Leistung_F_Stub, _
                    AddressOf _Leistung_F_ComputeIsReadOnly, _
                    AddressOf _Leistung_F_Validate, _
                    AddressOf _Leistung_F_GetImplementationValue, _
                    AddressOf _Leistung_F_SetImplementationValue, _
                    AddressOf _Leistung_F_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Leistung_I", _
                    AddressOf _Leistung_I_Stub, _
                    AddressOf _Leistung_I_ComputeIsReadOnly, _
                    AddressOf _Leistung_I_Validate, _
                    AddressOf _Leistung_I_GetImplementationValue, _
                    AddressOf _Leistung_I_SetImplementationValue, _
                    AddressOf _Leistung_I_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Leistung_E", _
                    AddressOf _Leistung_E_Stub, _
                    AddressOf _Leistung_E_ComputeIsReadOnly, _
                    AddressOf _Leistung_E_Validate, _
                    AddressOf _Leistung_E_GetImplementationValue, _
                    AddressOf _Leistung_E_SetImplementationValue, _
                    AddressOf _Leistung_E_OnValueChanged)

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tp_Position As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Entry( _
                    "Tp_Position", _
                    AddressOf _Tp_Position_Stub, _
                    AddressOf _Tp_Position_ComputeIsReadOnly, _
                    AddressOf _Tp_Position_Validate, _
                    AddressOf _Tp_Position_GetImplementationValue, _
                    AddressOf _Tp_Position_SetImplementationValue, _
                    AddressOf _Tp_Position_OnValueChanged)

            ''' <summary>
            ''' Decimal is the value type here. This type argument, the property's type, the Data
            ''' field's type and the delegates' signatures have to agree, or the AddressOf
            ''' conversions fail to compile.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tp_Fr_Proz As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal).Entry( _
                    "Tp_Fr_Proz", _
                    AddressOf _Tp_Fr_Proz_Stub, _
                    AddressOf _Tp_Fr_Proz_ComputeIsReadOnly, _
                    AddressOf _Tp_Fr_Proz_Validate, _
                    AddressOf _Tp_Fr_Proz_GetImplementationValue, _
                    AddressOf _Tp_Fr_Proz_SetImplementationValue, _
                    AddressOf _Tp_Fr_Proz_OnValueChanged)

            ''' <summary>
            ''' Reference entry with eight delegates: the six storage-style ones plus two more.
            ''' GetCoreImplementationValue, which returns the raw IEntityImplementation, sits before
            ''' GetImplementationValue, and Refresh sits before OnValueChanged.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Subtotal As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal).Entry( _
                    "Subtotal", _
                    AddressOf _Subtotal_Stub, _
                    AddressOf _Subtotal_ComputeIsReadOnly, _
                    AddressOf _Subtotal_Validate, _
                    AddressOf _Subtotal_GetCoreImplementationValue, _
                    AddressOf _Subtotal_GetImplementationValue, _
                    AddressOf _Subtotal_SetImplementationValue, _
                    AddressOf _Subtotal_Refresh, _
                    AddressOf _Subtotal_OnValueChanged)

            ''' <summary>
            ''' MWST's reference entry, with its delegates in the same order as Subtotal's.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST).Entry( _
                    "MWST", _
                    AddressOf _MWST_Stub, _
                    AddressOf _MWST_ComputeIsReadOnly, _
                    AddressOf _MWST_Validate, _
                    AddressOf _MWST_GetCoreImplementationValue, _
                    AddressOf _MWST_GetImplementationValue, _
                    AddressOf _MWST_SetImplementationValue, _
                    AddressOf _MWST_Refresh, _
                    AddressOf _MWST_OnValueChanged)

            ''' <summary>
            ''' Collection entry with three delegates: Stub, GetReferencedEntities and
            ''' GetEntityCollection. It has no setter, validation or change hook.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifChildSetItem As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem).Entry = _
                New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem).Entry( _
                    "TarifChildSetItem", _
                    AddressOf _TarifChildSetItem_Stub, _
                    AddressOf _TarifChildSetItem_GetReferencedEntities, _
                    AddressOf _TarifChildSetItem_GetEntityCollection)

            ''' <summary>
            ''' Instances carry no state; every other member of this class is Shared.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Stub pattern: the framework passes a callback c, and the stub calls it with the
            ''' details object and that object's own _Id field. This lets the framework work on the
            ''' field without the field being exposed. sf is forwarded unchanged.
            ''' </summary>
            Private Shared Sub _Id_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Integer).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Id, sf)

            End Sub

            ''' <summary>
            ''' Returns False regardless of the entity. Every ComputeIsReadOnly in this class does
            ''' the same, so no property here is made read-only by its own rule.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            ''' <summary>
            ''' Empty body: nothing is added to the results builder r, so Id gets no property-level
            ''' validation errors from this class.
            ''' </summary>
            Private Shared Sub _Id_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Id straight from the implementation entity. No conversion happens, since
            ''' IImplementation declares Id as Integer.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Integer

                Return d.ImplementationEntity.Id

            End Function

            ''' <summary>
            ''' Writes v to the implementation entity as given. There is no range check, so 0 or a
            ''' negative value is stored like any other.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As Integer)

                d.ImplementationEntity.Id = v

            End Sub

            ''' <summary>
            ''' Empty change hook; nothing else in this class reacts to a new Id.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _RowVersion_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Byte()).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._RowVersion, sf)

            End Sub

            Private Shared Function _RowVersion_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _RowVersion_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _RowVersion_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Byte()

                ' Returns the implementation's Byte() reference; a Nothing array comes back as
                ' Nothing.
                Return d.ImplementationEntity.RowVersion

            End Function

            Private Shared Sub _RowVersion_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As Byte())

                ' Stores the given array reference, including Nothing, with no length check.
                d.ImplementationEntity.RowVersion = v

            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            ''' <summary>
            ''' Stub for the computed data field _Zusammenfassung; its callback takes
            ''' EntityComputedProperty.Data rather than storage data.
            ''' </summary>
            Private Shared Sub _Zusammenfassung_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Zusammenfassung, sf)

            End Sub

            ''' <summary>
            ''' The computed value gets no validation either.
            ''' </summary>
            Private Shared Sub _Zusammenfassung_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Compute delegate for Zusammenfassung. It ignores e and returns Nothing, so the
            ''' property has the same value for every entity.
            ''' </summary>
            Private Shared Function _Zusammenfassung_ComputeValue( _
                ByVal e As TarifSetItem) As String

                Return Nothing

            End Function

            Private Shared Sub _Erfassungscode_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Erfassungscode, sf)

            End Sub

            Private Shared Function _Erfassungscode_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Erfassungscode_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Erfassungscode_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Erfassungscode

            End Function

            ''' <summary>
            ''' String values, including Nothing and "", are written unchanged; there is no trimming
            ''' or length check.
            ''' </summary>
            Private Shared Sub _Erfassungscode_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Erfassungscode = v

            End Sub

            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Tarifcode_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Tarifcode, sf)

            End Sub

            Private Shared Function _Tarifcode_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Tarifcode_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Tarifcode_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Tarifcode

            End Function

            Private Shared Sub _Tarifcode_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                ' Example: after item.Tarifcode = "T5", this line runs with v = "T5". A later read
                ' goes through _Tarifcode_GetImplementationValue, which returns whatever
                ' ImplementationEntity.Tarifcode then holds.
                d.ImplementationEntity.Tarifcode = v

            End Sub

            Private Shared Sub _Tarifcode_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            ''' <summary>
            ''' The stubs for the four Leistung properties differ only in which Data field they hand
            ''' to the callback. Handing over the wrong field would mix up the state of two
            ''' properties.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Leistung_D, sf)

            End Sub

            Private Shared Function _Leistung_D_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Leistung_D_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Leistung_D_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Leistung_D

            End Function

            Private Shared Sub _Leistung_D_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Leistung_D = v

            End Sub

            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Leistung_F_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Leistung_F, sf)

            End Sub

            Private Shared Function _Leistung_F_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Leistung_F_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Leistung_F_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Leistung_F

            End Function

            Private Shared Sub _Leistung_F_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Leistung_F = v

            End Sub

            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Leistung_I_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Leistung_I, sf)

            End Sub

            Private Shared Function _Leistung_I_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Leistung_I_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Leistung_I_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Leistung_I

            End Function

            Private Shared Sub _Leistung_I_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Leistung_I = v

            End Sub

            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Leistung_E_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Leistung_E, sf)

            End Sub

            Private Shared Function _Leistung_E_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Leistung_E_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Leistung_E_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Leistung_E

            End Function

            Private Shared Sub _Leistung_E_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Leistung_E = v

            End Sub

            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Tp_Position_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, String).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Tp_Position, sf)

            End Sub

            Private Shared Function _Tp_Position_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Tp_Position_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Tp_Position_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As String

                Return d.ImplementationEntity.Tp_Position

            End Function

            Private Shared Sub _Tp_Position_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As String)

                d.ImplementationEntity.Tp_Position = v

            End Sub

            Private Shared Sub _Tp_Position_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _Tp_Fr_Proz_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Decimal).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Tp_Fr_Proz, sf)

            End Sub

            Private Shared Function _Tp_Fr_Proz_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Tp_Fr_Proz_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Tp_Fr_Proz_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Decimal

                ' The Decimal comes back exactly as the implementation entity holds it; no
                ' rounding or scaling happens here.
                Return d.ImplementationEntity.Tp_Fr_Proz

            End Function

            Private Shared Sub _Tp_Fr_Proz_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As Decimal)

                ' Example: setting Tp_Fr_Proz to 8.1D passes v = 8.1D straight into
                ' ImplementationEntity.Tp_Fr_Proz. Negative values are not rejected here.
                d.ImplementationEntity.Tp_Fr_Proz = v

            End Sub

            Private Shared Sub _Tp_Fr_Proz_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            ''' <summary>
            ''' Stub for the reference data field _Subtotal; its callback takes
            ''' EntityReferenceProperty.Data rather than storage data.
            ''' </summary>
            Private Shared Sub _Subtotal_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, Subtotal).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._Subtotal, sf)

            End Sub

            Private Shared Function _Subtotal_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _Subtotal_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Returns the implementation entity's raw related object, typed only as
            ''' IEntityImplementation. It is the untyped counterpart to
            ''' _Subtotal_GetImplementationValue.
            ''' </summary>
            Private Shared Function _Subtotal_GetCoreImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation

                Return d.ImplementationEntity.Subtotal

            End Function

            Private Shared Function _Subtotal_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Subtotal

                ' Inside PropertySetProperties the name Subtotal means two things. In Of(...) it
                ' is the Subtotal entity type, because VB type contexts consider only types; as
                ' the first argument it is the shared Subtotal entry field. The base method
                ' receives that entry and the _Subtotal data to produce the wrapper.
                Return d.GetImplementationValue(Of Subtotal, Subtotal.DetailsClass)(Subtotal, d._Subtotal)

            End Function

            Private Shared Sub _Subtotal_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As Subtotal)

                ' The lambda is how the base method writes the implementation side: i is the
                ' implementation entity, and ev is the value the base supplies. ev must fit
                ' IImplementation.Subtotal's IEntityImplementation type.
                d.SetImplementationValue(Of Subtotal, Subtotal.DetailsClass)(Subtotal, d._Subtotal, Sub(i, ev) i.Subtotal = ev, v)

            End Sub

            ''' <summary>
            ''' Refresh delegate: passes the Subtotal entry and the _Subtotal data to
            ''' RefreshNavigationProperty.
            ''' </summary>
            Private Shared Sub _Subtotal_Refresh(ByVal d As TarifSetItem.DetailsClass)

                d.RefreshNavigationProperty(Of Subtotal)(Subtotal, d._Subtotal)

            End Sub

            ''' <summary>
            ''' Empty change hook; changing the related Subtotal triggers no extra code here.
            ''' </summary>
            Private Shared Sub _Subtotal_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            Private Shared Sub _MWST_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifSetItem, TarifSetItem.DetailsClass, MWST).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._MWST, sf)

            End Sub

            Private Shared Function _MWST_ComputeIsReadOnly( _
                ByVal e As TarifSetItem) As Boolean

                Return False

            End Function

            Private Shared Sub _MWST_Validate( _
                ByVal e As TarifSetItem, _
                ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Raw MWST value from the implementation entity, untyped as IEntityImplementation just
            ''' like Subtotal's.
            ''' </summary>
            Private Shared Function _MWST_GetCoreImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation

                Return d.ImplementationEntity.MWST

            End Function

            Private Shared Function _MWST_GetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass) As MWST

                ' Same name overlap as Subtotal: MWST in Of(...) is the entity type, and MWST as
                ' an argument is the shared entry field.
                Return d.GetImplementationValue(Of MWST, MWST.DetailsClass)(MWST, d._MWST)

            End Function

            Private Shared Sub _MWST_SetImplementationValue( _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal v As MWST)

                ' The writer lambda assigns to i.MWST. If it assigned i.Subtotal instead, setting
                ' MWST would overwrite the other reference.
                d.SetImplementationValue(Of MWST, MWST.DetailsClass)(MWST, d._MWST, Sub(i, ev) i.MWST = ev, v)

            End Sub

            Private Shared Sub _MWST_Refresh(ByVal d As TarifSetItem.DetailsClass)

                ' Refreshes MWST through its own entry and data field, independently of Subtotal.
                d.RefreshNavigationProperty(Of MWST)(MWST, d._MWST)

            End Sub

            ''' <summary>
            ''' Empty change hook for MWST.
            ''' </summary>
            Private Shared Sub _MWST_OnValueChanged(ByVal e As TarifSetItem)
            End Sub

            ''' <summary>
            ''' Stub for the collection data field _TarifChildSetItem, following the same callback
            ''' pattern as the other stubs.
            ''' </summary>
            Private Shared Sub _TarifChildSetItem_Stub( _
                ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifSetItem, TarifSetItem.DetailsClass, TarifChildSetItem).Data), _
                ByVal d As TarifSetItem.DetailsClass, _
                ByVal sf As Object)

                c(d, d._TarifChildSetItem, sf)

            End Sub

            ''' <summary>
            ''' Returns the related child entities by passing the collection entry and the
            ''' _TarifChildSetItem data to the base. The entry is written fully qualified here and
            ''' is the same field the short name refers to elsewhere.
            ''' </summary>
            Private Shared Function _TarifChildSetItem_GetReferencedEntities( _
                ByVal d As TarifSetItem.DetailsClass) As IEnumerable(Of TarifChildSetItem)

                Return d.GetReferencedEntities(Of TarifChildSetItem, TarifChildSetItem.DetailsClass)( _
                    TarifSetItem.DetailsClass.PropertySetProperties.TarifChildSetItem, _
                    d._TarifChildSetItem)

            End Function

            Private Shared Function _TarifChildSetItem_GetEntityCollection( _
                ByVal d As TarifSetItem.DetailsClass) As System.Collections.IEnumerable

                ' Returns the implementation's collection as a non-generic IEnumerable, matching
                ' IImplementation.TarifChildSetItem; this class does no element type check.
                Return d.ImplementationEntity.TarifChildSetItem

            End Function

        End Class

        ''' <summary>
        ''' Contract that the backing implementation object has to meet; DetailsClass reads and
        ''' writes it through ImplementationEntity. It lists the stored and reference properties but
        ''' has no Zusammenfassung, which exists only as a computed value in the wrapper.
        ''' </summary>
        Public Interface IImplementation

            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read by _Id_GetImplementationValue and written by _Id_SetImplementationValue with no
            ''' conversion.
            ''' </summary>
            Property Id() As Integer

            Property RowVersion() As Byte()

            Property Erfassungscode() As String

            Property Tarifcode() As String

            Property Leistung_D() As String

            Property Leistung_F() As String

            Property Leistung_I() As String

            Property Leistung_E() As String

            Property Tp_Position() As String

            ''' <summary>
            ''' This Decimal has to match the wrapper's Tp_Fr_Proz type, since the delegates pass
            ''' values across without conversion.
            ''' </summary>
            Property Tp_Fr_Proz() As Decimal

            ''' <summary>
            ''' References are typed as IEntityImplementation, not Subtotal; the reference delegates
            ''' convert between this and the wrapper.
            ''' </summary>
            Property Subtotal() As Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Same untyped form for MWST, read by _MWST_GetCoreImplementationValue and written
            ''' through the _MWST lambda.
            ''' </summary>
            Property MWST() As Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read-only and non-generic; in this class only _TarifChildSetItem_GetEntityCollection
            ''' reads it.
            ''' </summary>
            ReadOnly Property TarifChildSetItem() As System.Collections.IEnumerable

        End Interface

#End Region

    End Class

#End Region

End Class
