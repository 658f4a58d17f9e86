' Defines the Subtotal entity and its nested details class, which together expose an integer Id, a
' RowVersion byte array, four string columns and five related entity collections. No value lives
' in a field of Subtotal itself: every public property forwards to EntityDetails.GetValue,
' SetValue or GetQuery, passing a shared Entry from PropertySetProperties as the key. Each Entry
' carries delegates that reach back into a DetailsClass instance. A stub hands over that
' instance's Data slot, and getter and setter functions read or write the same-named member of
' ImplementationEntity, whose members match the IImplementation interface given to EntityDetails
' as a type argument. DetailsClass's shared constructor registers the factory and lifecycle
' callbacks and forces PropertySetProperties to build every Entry, while Subtotal's constructor
' calls Initialize only after the base entity exists.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

''' <summary>
''' Sealed entity type. The base EntityObject is closed over both Subtotal and its DetailsClass, so
''' the shared EntityDetails helpers used below can be typed on both.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class Subtotal
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Subtotal, Subtotal.DetailsClass)

    ''' <summary>
    ''' Parameterless constructor. It passes Nothing as the entity set to the other constructor, so
    ''' both ways of creating a Subtotal run the same initialization.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public Sub New()
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Builds an entity for the given entity set. The set is Nothing when this is reached through
    ''' the parameterless constructor.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public Sub New(entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Subtotal))
        ' VB requires MyBase.New to come first. The base part of the object therefore exists
        ' before the details are set up on the next line.
        MyBase.New(entitySet)
        ' Sets up the details part of this entity. It runs after the base constructor so that the
        ' object it receives is fully built.
        EntityDetails(Of Subtotal, Subtotal.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Shortcut to the running application. It ignores this entity's own state, so every Subtotal
    ''' returns the same Application.Current.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Private ReadOnly Property Application As IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Reaches this entity's workspace by walking from the entity's details to its entity set, then
    ''' to that set's data service, then to the service's workspace.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Private ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            ' DirectCast throws InvalidCastException, rather than returning Nothing, if the
            ' workspace found along the chain is not a LightSwitchApplication.DataWorkspace.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Integer key column. Reads and writes go through EntityDetails with the shared Id entry,
    ''' whose getter and setter delegates touch ImplementationEntity.Id, so the value is held by the
    ''' implementation object and not by this class.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Id As Integer
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Integer)(Me, Subtotal.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            ' The setter hands the value to EntityDetails together with the entry instead of
            ' assigning a field. The entry also carries the read-only, validation and change
            ' callbacks for Id.
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of Integer)(Me, Subtotal.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Byte array column. EditorBrowsableState.Advanced hides it from the default IntelliSense
    ''' list, but it reads and writes through its entry exactly like the other columns.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Advanced)>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property RowVersion As Byte()
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Byte())(Me, Subtotal.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of Byte())(Me, Subtotal.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Bezeichnung_D As String
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_D)
        End Get
        Set(value As String)
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_D, value)
        End Set
    End Property

    ''' <summary>
    ''' Same path as Bezeichnung_D, routed through the Bezeichnung_F entry and
    ''' ImplementationEntity.Bezeichnung_F.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public Property Bezeichnung_F As String
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_F)
        End Get
        Set(value As String)
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_F, value)
        End Set
    End Property

    ''' <summary>
    ''' Same path as Bezeichnung_D, routed through the Bezeichnung_I entry and
    ''' ImplementationEntity.Bezeichnung_I.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public Property Bezeichnung_I As String
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_I)
        End Get
        Set(value As String)
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_I, value)
        End Set
    End Property

    ''' <summary>
    ''' Same path as Bezeichnung_D, routed through the Bezeichnung_E entry and
    ''' ImplementationEntity.Bezeichnung_E.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public Property Bezeichnung_E As String
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_E)
        End Get
        Set(value As String)
            EntityDetails(Of Subtotal, Subtotal.DetailsClass).SetValue(Of String)(Me, Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_E, value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only relationship to TarifSetItem entities. With no setter, callers can work with the
    ''' returned EntityCollection but cannot replace it.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property TarifSetItem As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.TarifSetItem)
        Get
            ' The type argument is the element type TarifSetItem. The entry is the collection
            ' entry declared in PropertySetProperties, so the result is the set of TarifSetItem
            ' entities tied to this Subtotal.
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifSetItem)(Me, Subtotal.DetailsClass.PropertySetProperties.TarifSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Uses the same relationship entry as TarifSetItem, but returns an IDataServiceQueryable that
    ''' a caller can compose into a query instead of taking the loaded collection.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property TarifSetItemQuery As IDataServiceQueryable(Of Global.LightSwitchApplication.TarifSetItem)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetQuery(Of Global.LightSwitchApplication.TarifSetItem)(Me, Subtotal.DetailsClass.PropertySetProperties.TarifSetItem)
        End Get
    End Property

    ''' <summary>
    ''' Despite its name, this holds Labor entities. Labor01Collection below is the relationship
    ''' whose elements are of type Labor01.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property Labor01 As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Labor)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor)(Me, Subtotal.DetailsClass.PropertySetProperties.Labor01)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the Labor relationship, keyed by the same Labor01 entry as the collection
    ''' property above.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property Labor01Query As IDataServiceQueryable(Of Global.LightSwitchApplication.Labor)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Labor)(Me, Subtotal.DetailsClass.PropertySetProperties.Labor01)
        End Get
    End Property

    ''' <summary>
    ''' Relationship to Labor01 entities. It is keyed by its own Labor01Collection entry, separate
    ''' from the Labor01 entry above.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property Labor01Collection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Labor01)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor01)(Me, Subtotal.DetailsClass.PropertySetProperties.Labor01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the Labor01Collection relationship.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property Labor01CollectionQuery As IDataServiceQueryable(Of Global.LightSwitchApplication.Labor01)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Labor01)(Me, Subtotal.DetailsClass.PropertySetProperties.Labor01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Relationship to Tarif01 entities, read through the Tarif01Collection entry.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property Tarif01Collection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.Tarif01)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Global.LightSwitchApplication.Tarif01)(Me, Subtotal.DetailsClass.PropertySetProperties.Tarif01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the Tarif01Collection relationship.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    Public ReadOnly Property Tarif01CollectionQuery As IDataServiceQueryable(Of Global.LightSwitchApplication.Tarif01)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetQuery(Of Global.LightSwitchApplication.Tarif01)(Me, Subtotal.DetailsClass.PropertySetProperties.Tarif01Collection)
        End Get
    End Property

    ''' <summary>
    ''' Relationship to ReOffPos entities, read through the ReOffPosCollection entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffPos)(Me, Subtotal.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the ReOffPosCollection relationship, sharing its entry with the collection
    ''' property above.
    ''' </summary>
    <DebuggerNonUserCode()>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ReOffPosCollectionQuery As IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return EntityDetails(Of Subtotal, Subtotal.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffPos)(Me, Subtotal.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property

    ''' <summary>
    ''' Per-entity companion that owns a storage slot for every property and supplies the callbacks
    ''' EntityDetails uses. Its type arguments bind it to Subtotal, to IImplementation as the shape
    ''' of the backing object, to PropertySet, and to the command and method sets.
    ''' EditorBrowsableState.Never keeps it out of IntelliSense.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <DebuggerNonUserCode()>
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Subtotal, Subtotal.DetailsClass, Subtotal.DetailsClass.IImplementation, Subtotal.DetailsClass.PropertySet, EntityCommandSet(Of Subtotal, Subtotal.DetailsClass), EntityMethodSet(Of Subtotal, Subtotal.DetailsClass))

        ''' <summary>
        ''' Shared registration record holding the factory and lifecycle callbacks for all Subtotal
        ''' instances. It is assigned once, in the shared constructor.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __SubtotalEntry As EntityDetails(Of Subtotal, Subtotal.DetailsClass).Entry
        ''' <summary>
        ''' This instance's storage slot for Id. Within this file, only _Id_Stub reads it, passing
        ''' it to the framework's callback together with this details object.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Id As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer).Data
        ''' <summary>
        ''' Storage slot for RowVersion, handed out only by _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _RowVersion As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Storage slot for Bezeichnung_D, handed out by _Bezeichnung_D_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung_D As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data
        ''' <summary>
        ''' Storage slot for Bezeichnung_F, handed out by _Bezeichnung_F_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung_F As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data
        ''' <summary>
        ''' Storage slot for Bezeichnung_I, handed out by _Bezeichnung_I_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung_I As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data
        ''' <summary>
        ''' Storage slot for Bezeichnung_E, handed out by _Bezeichnung_E_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung_E As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data
        ''' <summary>
        ''' Slot for the TarifSetItem relationship. Besides its stub,
        ''' _TarifSetItem_GetReferencedEntities passes it to GetReferencedEntities to build the
        ''' typed list.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _TarifSetItem As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data
        ''' <summary>
        ''' Slot for the Labor relationship stored under the Labor01 entry.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Labor01 As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor).Data
        ''' <summary>
        ''' Slot for the Labor01 relationship stored under the Labor01Collection entry.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Labor01Collection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01).Data
        ''' <summary>
        ''' Slot for the Tarif01 relationship.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Tarif01Collection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01).Data
        ''' <summary>
        ''' Slot for the ReOffPos relationship.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _ReOffPosCollection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data

        ''' <summary>
        ''' Shared constructor. The runtime runs it once, before the first instance of DetailsClass
        ''' is created or any of its shared members is used.
        ''' </summary>
        Shared Sub New()
            ' Registers three callbacks in a fixed order: a factory that builds a Subtotal for a
            ' given entity set, a hook run after creation, and a predicate asking whether an
            ' entity with errors may be saved.
            __SubtotalEntry = New EntityDetails(Of Subtotal, Subtotal.DetailsClass).Entry(
                New Func(Of Global.Microsoft.LightSwitch.Framework.EntitySet(Of Subtotal), Subtotal)(AddressOf __Subtotal_CreateNew),
                New Action(Of Subtotal)(AddressOf __Subtotal_Created),
                New Func(Of Subtotal, Boolean)(AddressOf __Subtotal_AllowSaveWithErrors))
            ' Reading one shared field of PropertySetProperties makes the runtime run that class's
            ' shared field initializers now. As a result, every property Entry exists by the time
            ' DetailsClass is in use. The local itself is never read.
            Dim initializeEntry As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer).Entry = Subtotal.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory behind the entry. It goes through the set-taking constructor, so an entity
        ''' created this way gets the same Initialize call as one created directly.
        ''' </summary>
        Private Shared Function __Subtotal_CreateNew(es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Subtotal)) As Subtotal
            Return New Subtotal(es)
        End Function

        ''' <summary>
        ''' Creation hook that runs no logic, so nothing extra happens after a Subtotal is created.
        ''' </summary>
        Private Shared Sub __Subtotal_Created(e As Subtotal)
        End Sub

        ''' <summary>
        ''' Returns False for every entity, whatever its state. The parameter is not consulted.
        ''' </summary>
        Private Shared Function __Subtotal_AllowSaveWithErrors(e As Subtotal) As Boolean
            Dim result As Boolean = False
            Return result
        End Function

        ''' <summary>
        ''' Performs no setup of its own. Subtotal's constructor starts initialization through
        ''' EntityDetails.Initialize.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Commands, Methods and Properties shadow the inherited members. Each getter simply
        ''' returns the base member, so callers see the same object under this type.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As EntityCommandSet(Of Subtotal, Subtotal.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        Public Shadows ReadOnly Property Methods As EntityMethodSet(Of Subtotal, Subtotal.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As Subtotal.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Gives named, typed access to the property objects of one entity. Each getter looks up
        ''' the item by its shared Entry and narrows it with TryCast.
        ''' </summary>
        <DebuggerNonUserCode()>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of Subtotal, Subtotal.DetailsClass)

            ''' <summary>
            ''' Performs no setup of its own; the property objects are obtained from the base set by
            ''' entry.
            ''' </summary>
            Public Sub New()
            End Sub

            Public ReadOnly Property Id As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the item stored under the Id
                    ' entry is not an EntityStorageProperty of Integer, so callers should be ready
                    ' for Nothing.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte())
                Get
                    ' Same lookup for RowVersion, narrowed to a storage property of Byte().
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte()))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung_D As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String)
                Get
                    ' The four string lookups differ only in the entry they pass to GetItem.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_D), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung_F As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_F), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung_I As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_I), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung_E As EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Bezeichnung_E), EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Relationships come back as EntityCollectionProperty rather than
            ''' EntityStorageProperty, matching how their entries are declared in
            ''' PropertySetProperties.
            ''' </summary>
            Public ReadOnly Property TarifSetItem As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem)
                Get
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.TarifSetItem), EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem))
                End Get
            End Property

            Public ReadOnly Property Labor01 As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor)
                Get
                    ' Keyed by the Labor01 entry but typed for Labor elements, in line with the
                    ' Labor01 property on Subtotal.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Labor01), EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor))
                End Get
            End Property

            Public ReadOnly Property Labor01Collection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01)
                Get
                    ' Keyed by the Labor01Collection entry and typed for Labor01 elements.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Labor01Collection), EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01))
                End Get
            End Property

            Public ReadOnly Property Tarif01Collection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    ' Same lookup for the Tarif01 relationship.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.Tarif01Collection), EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property

            Public ReadOnly Property ReOffPosCollection As EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos)
                Get
                    ' Same lookup for the ReOffPos relationship.
                    Return TryCast(MyBase.GetItem(Subtotal.DetailsClass.PropertySetProperties.ReOffPosCollection), EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Friend holder of the shared Entry objects that identify each property. Subtotal,
        ''' DetailsClass and PropertySet all use these same instances as keys, and as Shared
        ''' ReadOnly fields each one is created once per type initialization.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <DebuggerNonUserCode()>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Storage entry for Id: the name string, followed by six delegates in a fixed order —
            ''' storage stub, read-only test, validator, implementation getter, implementation
            ''' setter and change notification. The delegate types force the methods passed here to
            ''' have the signatures the Entry constructor expects.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer).Entry(
                "Id",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer).Data)(AddressOf _Id_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _Id_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _Id_Validate),
                New Func(Of Subtotal.DetailsClass, Integer)(AddressOf _Id_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, Integer)(AddressOf _Id_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _Id_OnValueChanged))

            ''' <summary>
            ''' Same six-delegate layout as Id, typed for Byte().
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte()).Entry(
                "RowVersion",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _RowVersion_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _RowVersion_Validate),
                New Func(Of Subtotal.DetailsClass, Byte())(AddressOf _RowVersion_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, Byte())(AddressOf _RowVersion_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _RowVersion_OnValueChanged))

            ''' <summary>
            ''' Same layout, typed for String. The name string matches the property name on
            ''' Subtotal.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung_D As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Entry(
                "Bezeichnung_D",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data)(AddressOf _Bezeichnung_D_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _Bezeichnung_D_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _Bezeichnung_D_Validate),
                New Func(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_D_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_D_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _Bezeichnung_D_OnValueChanged))

            ''' <summary>
            ''' String entry for Bezeichnung_F with the same layout.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung_F As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Entry(
                "Bezeichnung_F",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data)(AddressOf _Bezeichnung_F_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _Bezeichnung_F_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _Bezeichnung_F_Validate),
                New Func(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_F_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_F_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _Bezeichnung_F_OnValueChanged))

            ''' <summary>
            ''' String entry for Bezeichnung_I with the same layout.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung_I As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Entry(
                "Bezeichnung_I",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data)(AddressOf _Bezeichnung_I_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _Bezeichnung_I_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _Bezeichnung_I_Validate),
                New Func(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_I_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_I_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _Bezeichnung_I_OnValueChanged))

            ''' <summary>
            ''' String entry for Bezeichnung_E with the same layout.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung_E As New EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Entry(
                "Bezeichnung_E",
                New DetailsStub(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data)(AddressOf _Bezeichnung_E_Stub),
                New Func(Of Subtotal, Boolean)(AddressOf _Bezeichnung_E_ComputeIsReadOnly),
                New Action(Of Subtotal, EntityValidationResultsBuilder)(AddressOf _Bezeichnung_E_Validate),
                New Func(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_E_GetImplementationValue),
                New Action(Of Subtotal.DetailsClass, String)(AddressOf _Bezeichnung_E_SetImplementationValue),
                New Action(Of Subtotal)(AddressOf _Bezeichnung_E_OnValueChanged))

            ''' <summary>
            ''' A collection entry takes three delegates after the name: the storage stub, a
            ''' function returning the typed related entities, and a function returning the raw
            ''' implementation collection.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifSetItem As New EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Entry(
                "TarifSetItem",
                New DetailsStub(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data)(AddressOf _TarifSetItem_Stub),
                New Func(Of Subtotal.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.TarifSetItem))(AddressOf _TarifSetItem_GetReferencedEntities),
                New Func(Of Subtotal.DetailsClass, IEnumerable)(AddressOf _TarifSetItem_GetEntityCollection))

            ''' <summary>
            ''' Named Labor01 but typed for Labor elements. Its delegates read the Labor01 slot and
            ''' implementation member.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Labor01 As New EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor).Entry(
                "Labor01",
                New DetailsStub(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor).Data)(AddressOf _Labor01_Stub),
                New Func(Of Subtotal.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Labor))(AddressOf _Labor01_GetReferencedEntities),
                New Func(Of Subtotal.DetailsClass, IEnumerable)(AddressOf _Labor01_GetEntityCollection))

            ''' <summary>
            ''' Entry for the Labor01-typed relationship, kept separate from the Labor01 entry
            ''' above.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Labor01Collection As New EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01).Entry(
                "Labor01Collection",
                New DetailsStub(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01).Data)(AddressOf _Labor01Collection_Stub),
                New Func(Of Subtotal.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Labor01))(AddressOf _Labor01Collection_GetReferencedEntities),
                New Func(Of Subtotal.DetailsClass, IEnumerable)(AddressOf _Labor01Collection_GetEntityCollection))

            ''' <summary>
            ''' Collection entry for Tarif01 elements.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tarif01Collection As New EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01).Entry(
                "Tarif01Collection",
                New DetailsStub(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01).Data)(AddressOf _Tarif01Collection_Stub),
                New Func(Of Subtotal.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.Tarif01))(AddressOf _Tarif01Collection_GetReferencedEntities),
                New Func(Of Subtotal.DetailsClass, IEnumerable)(AddressOf _Tarif01Collection_GetEntityCollection))

            ''' <summary>
            ''' Collection entry for ReOffPos elements.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffPosCollection As New EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos).Entry(
                "ReOffPosCollection",
                New DetailsStub(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data)(AddressOf _ReOffPosCollection_Stub),
                New Func(Of Subtotal.DetailsClass, IEnumerable(Of Global.LightSwitchApplication.ReOffPos))(AddressOf _ReOffPosCollection_GetReferencedEntities),
                New Func(Of Subtotal.DetailsClass, IEnumerable)(AddressOf _ReOffPosCollection_GetEntityCollection))

            ''' <summary>
            ''' This class keeps no instance state; every other member is Shared.
            ''' </summary>
            <DebuggerNonUserCode()>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Invokes the callback with this details object, its own _Id slot and the caller's
            ''' state object. This lets the single shared Id entry work on the per-instance storage
            ''' of whichever Subtotal it is given.
            ''' </summary>
            Private Shared Sub _Id_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Integer).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this callback never reports Id as read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to the results builder, so Id contributes no validation results of its
            ''' own.
            ''' </summary>
            Private Shared Sub _Id_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads directly from the implementation object; the details class keeps no separate
            ''' copy of the value.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(d As Subtotal.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes through to the implementation object. There is no range check at this layer,
            ''' so any Integer, including zero or a negative value, is passed on.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(d As Subtotal.DetailsClass, v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Runs no code when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Same stub pattern, passing the _RowVersion slot.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, Byte()).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this callback never marks RowVersion read-only.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds no validation results for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the array the implementation holds; this method makes no copy of it.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(d As Subtotal.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the given array reference, including Nothing, on the implementation object
            ''' without checks.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(d As Subtotal.DetailsClass, v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Runs no code when RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Passes the _Bezeichnung_D slot to the callback, following the same pattern as
            ''' _Id_Stub.
            ''' </summary>
            Private Shared Sub _Bezeichnung_D_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Bezeichnung_D, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this callback never makes the column read-only.
            ''' </summary>
            Private Shared Function _Bezeichnung_D_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds no results, so Nothing, empty or long strings raise no validation errors here.
            ''' </summary>
            Private Shared Sub _Bezeichnung_D_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_D_GetImplementationValue(d As Subtotal.DetailsClass) As String
                ' Reads the string straight from the implementation object.
                Return d.ImplementationEntity.Bezeichnung_D
            End Function

            Private Shared Sub _Bezeichnung_D_SetImplementationValue(d As Subtotal.DetailsClass, v As String)
                ' Writes the string through unchanged; nothing is trimmed or checked.
                d.ImplementationEntity.Bezeichnung_D = v
            End Sub

            ''' <summary>
            ''' Runs no code on change.
            ''' </summary>
            Private Shared Sub _Bezeichnung_D_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Stub for Bezeichnung_F, passing the _Bezeichnung_F slot.
            ''' </summary>
            Private Shared Sub _Bezeichnung_F_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Bezeichnung_F, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Bezeichnung_F_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Bezeichnung_F_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_F_GetImplementationValue(d As Subtotal.DetailsClass) As String
                ' Reads the implementation's Bezeichnung_F.
                Return d.ImplementationEntity.Bezeichnung_F
            End Function

            Private Shared Sub _Bezeichnung_F_SetImplementationValue(d As Subtotal.DetailsClass, v As String)
                ' Writes the implementation's Bezeichnung_F unchanged.
                d.ImplementationEntity.Bezeichnung_F = v
            End Sub

            Private Shared Sub _Bezeichnung_F_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Stub for Bezeichnung_I, passing the _Bezeichnung_I slot.
            ''' </summary>
            Private Shared Sub _Bezeichnung_I_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Bezeichnung_I, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Bezeichnung_I_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Bezeichnung_I_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_I_GetImplementationValue(d As Subtotal.DetailsClass) As String
                ' Reads the implementation's Bezeichnung_I.
                Return d.ImplementationEntity.Bezeichnung_I
            End Function

            Private Shared Sub _Bezeichnung_I_SetImplementationValue(d As Subtotal.DetailsClass, v As String)
                ' Writes the implementation's Bezeichnung_I unchanged.
                d.ImplementationEntity.Bezeichnung_I = v
            End Sub

            Private Shared Sub _Bezeichnung_I_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Stub for Bezeichnung_E, passing the _Bezeichnung_E slot.
            ''' </summary>
            Private Shared Sub _Bezeichnung_E_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityStorageProperty(Of Subtotal, Subtotal.DetailsClass, String).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Bezeichnung_E, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Bezeichnung_E_ComputeIsReadOnly(e As Subtotal) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Bezeichnung_E_Validate(e As Subtotal, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_E_GetImplementationValue(d As Subtotal.DetailsClass) As String
                ' Reads the implementation's Bezeichnung_E.
                Return d.ImplementationEntity.Bezeichnung_E
            End Function

            Private Shared Sub _Bezeichnung_E_SetImplementationValue(d As Subtotal.DetailsClass, v As String)
                ' Writes the implementation's Bezeichnung_E unchanged.
                d.ImplementationEntity.Bezeichnung_E = v
            End Sub

            Private Shared Sub _Bezeichnung_E_OnValueChanged(e As Subtotal)
            End Sub

            ''' <summary>
            ''' Collection stub following the same pattern, handing over the _TarifSetItem slot.
            ''' </summary>
            Private Shared Sub _TarifSetItem_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._TarifSetItem, sf)
            End Sub

            ''' <summary>
            ''' Calls the base GetReferencedEntities with the shared TarifSetItem entry and this
            ''' instance's slot. The second type argument is TarifSetItem's own DetailsClass.
            ''' </summary>
            Private Shared Function _TarifSetItem_GetReferencedEntities(d As Subtotal.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.TarifSetItem)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.TarifSetItem, Global.LightSwitchApplication.TarifSetItem.DetailsClass)(TarifSetItem, d._TarifSetItem)
            End Function

            ''' <summary>
            ''' Returns the implementation's collection untyped, as IImplementation declares it. The
            ''' typed view comes from _TarifSetItem_GetReferencedEntities.
            ''' </summary>
            Private Shared Function _TarifSetItem_GetEntityCollection(d As Subtotal.DetailsClass) As IEnumerable
                Return d.ImplementationEntity.TarifSetItem
            End Function

            ''' <summary>
            ''' Hands over the _Labor01 slot, which holds Labor elements.
            ''' </summary>
            Private Shared Sub _Labor01_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor).Data), d As Subtotal.DetailsClass, sf As Object)
                c.Invoke(d, d._Labor01, sf)
            End Sub

            Private Shared Function _Labor01_GetReferencedEntities(d As Subtotal.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Labor)
                ' Pairs the Labor01 entry with Labor and Labor's DetailsClass as type arguments.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Labor, Global.LightSwitchApplication.Labor.DetailsClass)(Labor01, d._Labor01)
            End Function

            Private Shared Function _Labor01_GetEntityCollection(d As Subtotal.DetailsClass) As IEnumerable
                ' Raw Labor01 collection from the implementation object.
                Return d.ImplementationEntity.Labor01
            End Function

            Private Shared Sub _Labor01Collection_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Labor01).Data), d As Subtotal.DetailsClass, sf As Object)
                ' Hands over the _Labor01Collection slot.
                c.Invoke(d, d._Labor01Collection, sf)
            End Sub

            Private Shared Function _Labor01Collection_GetReferencedEntities(d As Subtotal.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Labor01)
                ' Pairs the Labor01Collection entry with Labor01 and its DetailsClass as type
                ' arguments.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Labor01, Global.LightSwitchApplication.Labor01.DetailsClass)(Labor01Collection, d._Labor01Collection)
            End Function

            Private Shared Function _Labor01Collection_GetEntityCollection(d As Subtotal.DetailsClass) As IEnumerable
                ' Raw Labor01Collection from the implementation object.
                Return d.ImplementationEntity.Labor01Collection
            End Function

            Private Shared Sub _Tarif01Collection_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.Tarif01).Data), d As Subtotal.DetailsClass, sf As Object)
                ' Hands over the _Tarif01Collection slot.
                c.Invoke(d, d._Tarif01Collection, sf)
            End Sub

            Private Shared Function _Tarif01Collection_GetReferencedEntities(d As Subtotal.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.Tarif01)
                ' Typed Tarif01 view built from the entry and this instance's slot.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.Tarif01, Global.LightSwitchApplication.Tarif01.DetailsClass)(Tarif01Collection, d._Tarif01Collection)
            End Function

            Private Shared Function _Tarif01Collection_GetEntityCollection(d As Subtotal.DetailsClass) As IEnumerable
                ' Raw Tarif01Collection from the implementation object.
                Return d.ImplementationEntity.Tarif01Collection
            End Function

            Private Shared Sub _ReOffPosCollection_Stub(c As DetailsCallback(Of Subtotal.DetailsClass, EntityCollectionProperty(Of Subtotal, Subtotal.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data), d As Subtotal.DetailsClass, sf As Object)
                ' Hands over the _ReOffPosCollection slot.
                c.Invoke(d, d._ReOffPosCollection, sf)
            End Sub

            Private Shared Function _ReOffPosCollection_GetReferencedEntities(d As Subtotal.DetailsClass) As IEnumerable(Of Global.LightSwitchApplication.ReOffPos)
                ' Typed ReOffPos view built from the entry and this instance's slot.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffPos, Global.LightSwitchApplication.ReOffPos.DetailsClass)(ReOffPosCollection, d._ReOffPosCollection)
            End Function

            Private Shared Function _ReOffPosCollection_GetEntityCollection(d As Subtotal.DetailsClass) As IEnumerable
                ' Raw ReOffPosCollection from the implementation object.
                Return d.ImplementationEntity.ReOffPosCollection
            End Function

        End Class

        ''' <summary>
        ''' Shape the backing object must have. Scalar members are read-write, while the five
        ''' relationships are read-only untyped IEnumerable, which is why typing of related entities
        ''' happens in the GetReferencedEntities functions.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Each member here is reached by a GetImplementationValue, SetImplementationValue or
            ''' GetEntityCollection function in PropertySetProperties. Renaming a member means
            ''' changing that function's member access as well.
            ''' </summary>
            Property Id As Integer
            Property RowVersion As Byte()
            Property Bezeichnung_D As String
            Property Bezeichnung_F As String
            Property Bezeichnung_I As String
            Property Bezeichnung_E As String
            ''' <summary>
            ''' Only a getter is declared, matching _TarifSetItem_GetEntityCollection, which reads
            ''' this member and never assigns it.
            ''' </summary>
            ReadOnly Property TarifSetItem As IEnumerable
            ReadOnly Property Labor01 As IEnumerable
            ReadOnly Property Labor01Collection As IEnumerable
            ReadOnly Property Tarif01Collection As IEnumerable
            ReadOnly Property ReOffPosCollection As IEnumerable

        End Interface

    End Class

End Class
