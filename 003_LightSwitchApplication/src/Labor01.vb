' Defines the Labor01 entity for the Microsoft LightSwitch runtime, where the public class keeps
' no values of its own. Each public property getter or setter calls EntityDetails.GetValue or
' SetValue with a shared Entry from PropertySetProperties. The runtime then calls that entry's
' callbacks. Those callbacks reach the per-instance Data slot held in DetailsClass and the backing
' object exposed as ImplementationEntity, which is typed by IImplementation. MWST and Subtotal are
' references to other entities, and LaborChild01Collection is a one-to-many collection; these
' route through navigation helpers instead of plain reads. A new stored property needs matching
' edits in six places: the interface, a Data field, an Entry, its callbacks, a PropertySet
' accessor and the public property.
Option Strict Off
Option Explicit On

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

#Region "Entities"

''' <summary>
''' The base class is given Labor01 and its own DetailsClass as type arguments, so inherited members
''' such as Details come back typed to this entity rather than to a general one. NotInheritable
''' keeps the entry callbacks' "ByVal e As Labor01" signatures exact.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public NotInheritable Class Labor01
    Inherits EntityObject(Of Labor01, Labor01.DetailsClass)
 
    ''' <summary>
    ''' Creates an entity with no entity set. It delegates to the set-taking constructor so that the
    ''' details initialization happens in one place only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Sub New()
        ' Passing Nothing still runs the EntityDetails initialization in the other constructor.
        Me.New(Nothing)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Sub New(ByVal entitySet As EntitySet(Of Labor01))
        ' The base object must exist before its details are attached.
        MyBase.New(entitySet)

        ' Attaches the DetailsClass instance to this entity. Every property accessor below passes
        ' Me to EntityDetails, so none of them will work until this call has run.
        EntityDetails(Of Labor01, DetailsClass).Initialize(Me)
    End Sub
 
    ''' <summary>
    ''' Returns the running application typed against this program's DataWorkspace, through the
    ''' shared Application.Current member.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property
 
    ''' <summary>
    ''' Reaches the workspace by walking from this entity to its entity set, then to that set's data
    ''' service, then to the service's workspace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' DirectCast throws InvalidCastException instead of returning Nothing if the workspace
            ' found is not this program's DataWorkspace type.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property
 
    ''' <summary>
    ''' The key column, stored as Int32. Reads and writes go through the Id entry, whose callbacks
    ''' end at ImplementationEntity.Id.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Id() As Int32
        Get
            ' GetValue finds the value through the Id entry. The entry's Stub callback supplies
            ' this instance's _Id slot, and its GetImplementationValue callback supplies the
            ' backing value.
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of Int32)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Int32)
            ' SetValue goes through the same entry. The entry's read-only callback returns False
            ' and its Validate callback adds no results, so nothing in this class blocks the
            ' write.
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of Int32)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
 
    ''' <summary>
    ''' EditorBrowsable Advanced hides this property from ordinary IntelliSense listings but still
    ''' lets code use it.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property RowVersion() As Byte()
        Get
            ' The byte array comes from ImplementationEntity.RowVersion through the RowVersion
            ' entry's callbacks.
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' Writes go through the RowVersion entry, the same as every other stored field.
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
 
    ''' <summary>
    ''' A plain String field. Its entry sets no read-only rule and no validation, so Nothing and
    ''' empty strings pass through unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Erfassungscode() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
 
    ''' <summary>
    ''' Another String field wired the same way. Its entry is PropertySetProperties.Laborcode.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Laborcode() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Laborcode)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Laborcode, value)
        End Set
    End Property
 
    ''' <summary>
    ''' This property and the three Leistung_ properties after it share one pattern. Each maps to
    ''' the backing property of the same name through its own Entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Leistung_D() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property
 
    ''' <summary>
    ''' Uses the Leistung_F entry. The name string in that entry matches this property's name
    ''' exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Leistung_F() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property
 
    ''' <summary>
    ''' Uses the Leistung_I entry and its callbacks, in the same way as Leistung_D.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Leistung_I() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property
 
    ''' <summary>
    ''' Uses the Leistung_E entry. It is the last of the four Leistung_ String fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Leistung_E() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property
 
    ''' <summary>
    ''' A String field backed by ImplementationEntity.Tp_Position through the Tp_Position entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Tp_Position() As String
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Tp_Position)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Tp_Position, value)
        End Set
    End Property
 
    ''' <summary>
    ''' Decimal is a value type, so the getter yields 0D rather than Nothing when no value has been
    ''' set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Tp_Fr_Proz() As Decimal
        Get
            ' The value type Decimal is passed to GetValue, which matches the
            ' EntityStorageProperty(Of ..., Decimal) entry declared for it.
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Tp_Fr_Proz)
        End Get
        Set(ByVal value As Decimal)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Tp_Fr_Proz, value)
        End Set
    End Property
 
    ''' <summary>
    ''' A reference to a single MWST entity, not a stored column. The entry is an
    ''' EntityReferenceProperty, so reads and writes go through the navigation callbacks
    ''' _MWST_GetImplementationValue and _MWST_SetImplementationValue.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property MWST() As MWST
        Get
            ' The returned entity is built from the backing object's raw MWST implementation by
            ' d.GetImplementationValue. It is not read straight from a field.
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of MWST)(Me, DetailsClass.PropertySetProperties.MWST)
        End Get
        Set(ByVal value As MWST)
            ' Assigning the reference calls _MWST_SetImplementationValue, and its lambda writes
            ' the raw implementation back into ImplementationEntity.MWST.
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of MWST)(Me, DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property
 
    ''' <summary>
    ''' A reference to one Subtotal entity, handled exactly like MWST through its own reference
    ''' entry and callbacks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Property Subtotal() As Subtotal
        Get
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of Subtotal)(Me, DetailsClass.PropertySetProperties.Subtotal)
        End Get
        Set(ByVal value As Subtotal)
            EntityDetails(Of Labor01, DetailsClass).SetValue(Of Subtotal)(Me, DetailsClass.PropertySetProperties.Subtotal, value)
        End Set
    End Property
 
    ''' <summary>
    ''' ReadOnly: there is no setter, so children are added or removed through the returned
    ''' collection itself.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LaborChild01Collection() As EntityCollection(Of LaborChild01)
        Get
            ' The typed result comes from the collection entry. Option Strict Off allows this
            ' GetValue call's result to be returned as EntityCollection(Of LaborChild01) without
            ' an explicit cast.
            Return EntityDetails(Of Labor01, DetailsClass).GetValue(Of LaborChild01)(Me, DetailsClass.PropertySetProperties.LaborChild01Collection)
        End Get
    End Property
 
    ''' <summary>
    ''' Uses the same LaborChild01Collection entry but returns an IDataServiceQueryable instead of
    ''' the loaded collection, so callers can compose a query over this relationship.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property LaborChild01CollectionQuery() As IDataServiceQueryable(Of LaborChild01)
        Get
            ' Shares the collection entry with LaborChild01Collection, so both views always refer
            ' to the same relationship.
            Return EntityDetails(Of Labor01, DetailsClass).GetQuery(Of LaborChild01)(Me, DetailsClass.PropertySetProperties.LaborChild01Collection)
        End Get
    End Property
 
    ''' <summary>
    ''' Holds the per-instance state and the shared callback tables that the runtime uses for
    ''' Labor01. The base type's arguments tie together the entity, this class, the backing
    ''' interface, the typed property set and the command and method sets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Labor01, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, EntityCommandSet(Of Labor01, DetailsClass), EntityMethodSet(Of Labor01, DetailsClass))

        ''' <summary>
        ''' The shared creation entry built in the shared constructor. It carries the factory,
        ''' created and save-with-errors callbacks for every Labor01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __Labor01Entry As EntityDetails(Of Labor01, DetailsClass).Entry
        ''' <summary>
        ''' Each of these instance fields is the runtime's Data slot for one property. The matching
        ''' Stub callback hands it to the runtime, and the DebuggerBrowsable attributes hide it from
        ''' debugger views.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of Labor01, DetailsClass, Int32).Data
        ''' <summary>
        ''' The Data slot for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of Labor01, DetailsClass, Byte()).Data
        ''' <summary>
        ''' The Data slot for Erfassungscode; a storage slot typed by String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        ''' <summary>
        ''' The Data slot for Laborcode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Laborcode As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        ''' <summary>
        ''' The Data slots for the four Leistung_ fields follow. Each one is paired with a Stub of
        ''' the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_D As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_F As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_I As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_E As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        ''' <summary>
        ''' The Data slot for Tp_Position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Position As EntityStorageProperty(Of Labor01, DetailsClass, String).Data
        ''' <summary>
        ''' The Data slot for Tp_Fr_Proz, typed by Decimal to match the public property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tp_Fr_Proz As EntityStorageProperty(Of Labor01, DetailsClass, Decimal).Data
        ''' <summary>
        ''' A reference slot. RefreshNavigationProperty and the navigation helpers use it to keep
        ''' the related MWST entity in step with the backing object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWST As EntityReferenceProperty(Of Labor01, DetailsClass, MWST).Data
        ''' <summary>
        ''' The reference slot for Subtotal, used in the same way as _MWST.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Subtotal As EntityReferenceProperty(Of Labor01, DetailsClass, Subtotal).Data
        ''' <summary>
        ''' The collection slot read by _LaborChild01Collection_GetReferencedEntities to produce the
        ''' typed child entities.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChild01Collection As EntityCollectionProperty(Of Labor01, DetailsClass, LaborChild01).Data
 
        ''' <summary>
        ''' Runs once, before DetailsClass is first used, so the creation entry and the property
        ''' entries are ready before any Labor01 details object exists.
        ''' </summary>
        Shared Sub New()
            ' The three delegates are passed in order: factory, created hook, save-with-errors
            ' check.
            __Labor01Entry = New EntityDetails(Of Labor01, DetailsClass).Entry(AddressOf __Labor01_CreateNew, AddressOf __Labor01_Created, AddressOf __Labor01_AllowSaveWithErrors)
            ' Reading PropertySetProperties.Id makes sure that class's shared Entry fields are
            ' initialized as part of this shared setup.
            Dim initializeEntry As EntityStorageProperty(Of Labor01, DetailsClass, Int32).Entry = PropertySetProperties.Id
        End Sub
 
        ''' <summary>
        ''' Factory used by the runtime. Going through the set-taking constructor means
        ''' EntityDetails.Initialize runs for runtime-created entities too.
        ''' </summary>
        Private Shared Function __Labor01_CreateNew(ByVal es As EntitySet(Of Labor01)) As Labor01
            Return New Labor01(es)
        End Function
 
        ''' <summary>
        ''' Empty body: nothing extra is done when the runtime reports a new Labor01 as created.
        ''' </summary>
        Private Shared Sub __Labor01_Created(ByVal e As Labor01)
        End Sub
 
        ''' <summary>
        ''' Returns False for every entity, so this callback never allows a Labor01 with validation
        ''' errors to be saved.
        ''' </summary>
        Private Shared Function __Labor01_AllowSaveWithErrors(ByVal e As Labor01) As Boolean
            Dim result As Boolean = False
            Return result
        End Function
 
        ''' <summary>
        ''' A parameterless constructor that only runs the base constructor. All per-instance slots
        ''' start at their default values.
        ''' </summary>
        Public Sub New()
            MyBase.New()

        End Sub

        ''' <summary>
        ''' Shadows hides the inherited Commands member. The value returned is exactly the base
        ''' object, only typed as this entity's command set.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of Labor01, DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
 
        ''' <summary>
        ''' Returns the base method set unchanged, typed for Labor01.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of Labor01, DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
 
        ''' <summary>
        ''' Retyped as PropertySet so callers get the named, strongly typed accessors below instead
        ''' of a general property collection.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
 
        ''' <summary>
        ''' A typed view over the entity's registered properties. Each accessor looks up one shared
        ''' Entry and casts the result.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of Labor01, DetailsClass)
 
            ''' <summary>
            ''' Gets the runtime property object for Id, which carries things like its metadata and
            ''' validation state, rather than the Int32 value itself.
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of Labor01, DetailsClass, Int32)
                Get
                    ' TryCast returns Nothing instead of throwing if GetItem gives back an object
                    ' of another type.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Id), EntityStorageProperty(Of Labor01, DetailsClass, Int32))
                End Get
            End Property
 
            ''' <summary>
            ''' The same lookup-and-cast pattern, for the RowVersion byte array.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of Labor01, DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RowVersion), EntityStorageProperty(Of Labor01, DetailsClass, Byte()))
                End Get
            End Property
 
            ''' <summary>
            ''' Looks up the property object for Erfassungscode.
            ''' </summary>
            Public ReadOnly Property Erfassungscode() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Erfassungscode), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            ''' <summary>
            ''' Looks up the property object for Laborcode.
            ''' </summary>
            Public ReadOnly Property Laborcode() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Laborcode), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            ''' <summary>
            ''' Looks up the property object for Leistung_D. The next three accessors do the same
            ''' for the other Leistung_ fields.
            ''' </summary>
            Public ReadOnly Property Leistung_D() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Leistung_D), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            Public ReadOnly Property Leistung_F() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Leistung_F), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            Public ReadOnly Property Leistung_I() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Leistung_I), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            Public ReadOnly Property Leistung_E() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Leistung_E), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            ''' <summary>
            ''' Looks up the property object for Tp_Position.
            ''' </summary>
            Public ReadOnly Property Tp_Position() As EntityStorageProperty(Of Labor01, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Tp_Position), EntityStorageProperty(Of Labor01, DetailsClass, String))
                End Get
            End Property
 
            ''' <summary>
            ''' Typed by Decimal. The type argument must match the Entry's declaration, or the
            ''' TryCast yields Nothing.
            ''' </summary>
            Public ReadOnly Property Tp_Fr_Proz() As EntityStorageProperty(Of Labor01, DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Tp_Fr_Proz), EntityStorageProperty(Of Labor01, DetailsClass, Decimal))
                End Get
            End Property
 
            ''' <summary>
            ''' A reference property object, not a storage property. Its type must match the
            ''' EntityReferenceProperty Entry declared for MWST.
            ''' </summary>
            Public ReadOnly Property MWST() As EntityReferenceProperty(Of Labor01, DetailsClass, MWST)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.MWST), EntityReferenceProperty(Of Labor01, DetailsClass, MWST))
                End Get
            End Property
 
            ''' <summary>
            ''' The reference property object for Subtotal.
            ''' </summary>
            Public ReadOnly Property Subtotal() As EntityReferenceProperty(Of Labor01, DetailsClass, Subtotal)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Subtotal), EntityReferenceProperty(Of Labor01, DetailsClass, Subtotal))
                End Get
            End Property
 
            ''' <summary>
            ''' A collection property object. It is the only one here built on an
            ''' EntityCollectionProperty entry.
            ''' </summary>
            Public ReadOnly Property LaborChild01Collection() As EntityCollectionProperty(Of Labor01, DetailsClass, LaborChild01)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.LaborChild01Collection), EntityCollectionProperty(Of Labor01, DetailsClass, LaborChild01))
                End Get
            End Property
        End Class
 
        ''' <summary>
        ''' A shared registry of one Entry per property. Each Entry is built from the property name
        ''' plus delegates to the shared callbacks below, and the delegates must appear in the order
        ''' the Entry constructor expects.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
         Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Class PropertySetProperties
            ''' <summary>
            ''' Storage entries take six delegates in this order: Stub, ComputeIsReadOnly, Validate,
            ''' GetImplementationValue, SetImplementationValue, OnValueChanged. The name string is
            ''' kept identical to the public property name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As New EntityStorageProperty(Of Labor01, DetailsClass, Int32).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            ''' <summary>
            ''' The RowVersion entry, built the same way as the Id entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As New EntityStorageProperty(Of Labor01, DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            ''' <summary>
            ''' The Erfassungscode entry. It and the next entries up to Tp_Fr_Proz all follow the
            ''' six-delegate storage layout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Laborcode As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Laborcode", AddressOf _Laborcode_Stub, AddressOf _Laborcode_ComputeIsReadOnly, AddressOf _Laborcode_Validate, AddressOf _Laborcode_GetImplementationValue, AddressOf _Laborcode_SetImplementationValue, AddressOf _Laborcode_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Leistung_F", AddressOf _Leistung_F_Stub, AddressOf _Leistung_F_ComputeIsReadOnly, AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Leistung_I", AddressOf _Leistung_I_Stub, AddressOf _Leistung_I_ComputeIsReadOnly, AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Leistung_E", AddressOf _Leistung_E_Stub, AddressOf _Leistung_E_ComputeIsReadOnly, AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Position As New EntityStorageProperty(Of Labor01, DetailsClass, String).Entry("Tp_Position", AddressOf _Tp_Position_Stub, AddressOf _Tp_Position_ComputeIsReadOnly, AddressOf _Tp_Position_Validate, AddressOf _Tp_Position_GetImplementationValue, AddressOf _Tp_Position_SetImplementationValue, AddressOf _Tp_Position_OnValueChanged)
            ''' <summary>
            ''' The Tp_Fr_Proz entry is typed by Decimal, so each of its callbacks uses Decimal as
            ''' well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Fr_Proz As New EntityStorageProperty(Of Labor01, DetailsClass, Decimal).Entry("Tp_Fr_Proz", AddressOf _Tp_Fr_Proz_Stub, AddressOf _Tp_Fr_Proz_ComputeIsReadOnly, AddressOf _Tp_Fr_Proz_Validate, AddressOf _Tp_Fr_Proz_GetImplementationValue, AddressOf _Tp_Fr_Proz_SetImplementationValue, AddressOf _Tp_Fr_Proz_OnValueChanged)
            ''' <summary>
            ''' Reference entries take nine delegates. They add GetCoreImplementationValue, which
            ''' supplies the raw related object, and Refresh, which resyncs the navigation slot, to
            ''' the storage set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWST As New EntityReferenceProperty(Of Labor01, DetailsClass, MWST).Entry("MWST", AddressOf _MWST_Stub, AddressOf _MWST_ComputeIsReadOnly, AddressOf _MWST_Validate, AddressOf _MWST_GetCoreImplementationValue, AddressOf _MWST_GetImplementationValue, AddressOf _MWST_SetImplementationValue, AddressOf _MWST_Refresh, AddressOf _MWST_OnValueChanged)
            ''' <summary>
            ''' The Subtotal entry follows the same nine-delegate reference layout as MWST.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Subtotal As New EntityReferenceProperty(Of Labor01, DetailsClass, Subtotal).Entry("Subtotal", AddressOf _Subtotal_Stub, AddressOf _Subtotal_ComputeIsReadOnly, AddressOf _Subtotal_Validate, AddressOf _Subtotal_GetCoreImplementationValue, AddressOf _Subtotal_GetImplementationValue, AddressOf _Subtotal_SetImplementationValue, AddressOf _Subtotal_Refresh, AddressOf _Subtotal_OnValueChanged)
            ''' <summary>
            ''' The collection entry takes only Stub, GetReferencedEntities and GetEntityCollection.
            ''' It has no read-only, validation or setter callbacks, which matches the read-only
            ''' public property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LaborChild01Collection As New EntityCollectionProperty(Of Labor01, DetailsClass, LaborChild01).Entry("LaborChild01Collection", AddressOf _LaborChild01Collection_Stub, AddressOf _LaborChild01Collection_GetReferencedEntities, AddressOf _LaborChild01Collection_GetEntityCollection)

            ''' <summary>
            ''' A constructor that only calls the base constructor; all real state in this class is
            ''' shared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New()
                MyBase.New()

            End Sub

            ''' <summary>
            ''' Hands the details instance, its own _Id slot and the opaque sf argument to the
            ''' runtime's callback, so one shared Entry can work on each instance's separate slot.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, Int32).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub
 
            ''' <summary>
            ''' Returns False for every entity, so Id is never marked read-only by this callback.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            ''' <summary>
            ''' Empty body: no validation results are added to r for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Reads the value from the backing object that implements IImplementation.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As DetailsClass) As Int32
                Return d.ImplementationEntity.Id
            End Function
 
            ''' <summary>
            ''' Writes the value straight to the backing object; any change tracking happens in the
            ''' runtime around this call.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Int32)
                d.ImplementationEntity.Id = v
            End Sub
 
            ''' <summary>
            ''' Empty body: no extra reaction when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Supplies the _RowVersion slot to the runtime callback, as _Id_Stub does for _Id.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, Byte()).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub
 
            ''' <summary>
            ''' Returns False, so RowVersion is not read-only from this callback's point of view.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _RowVersion_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Returns the array that the backing object exposes for RowVersion.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
 
            ''' <summary>
            ''' Stores the given array on the backing object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
 
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' The Erfassungscode callbacks from here through the Tp_Position group all repeat the
            ''' Id pattern for a String field. Stub exposes the slot, the read-only callback returns
            ''' False, Validate and OnValueChanged are empty, and Get and Set read or write the
            ''' matching backing property.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Erfassungscode, sf)
            End Sub
 
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Erfassungscode_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Reads Erfassungscode from the backing object. A Nothing value is passed through as
            ''' is.
            ''' </summary>
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
 
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub
 
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Laborcode slot to the runtime callback.
            ''' </summary>
            Private Shared Sub _Laborcode_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Laborcode, sf)
            End Sub
 
            Private Shared Function _Laborcode_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Laborcode_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Reads Laborcode from the backing object.
            ''' </summary>
            Private Shared Function _Laborcode_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Laborcode
            End Function
 
            Private Shared Sub _Laborcode_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Laborcode = v
            End Sub
 
            Private Shared Sub _Laborcode_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            Private Shared Sub _Leistung_D_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Leistung_D, sf)
            End Sub
 
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Leistung_D_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Reads Leistung_D from the backing object.
            ''' </summary>
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function
 
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_D = v
            End Sub
 
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Leistung_F slot.
            ''' </summary>
            Private Shared Sub _Leistung_F_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Leistung_F, sf)
            End Sub
 
            Private Shared Function _Leistung_F_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Leistung_F_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            Private Shared Function _Leistung_F_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Leistung_F
            End Function
 
            Private Shared Sub _Leistung_F_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_F = v
            End Sub
 
            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Leistung_I slot.
            ''' </summary>
            Private Shared Sub _Leistung_I_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Leistung_I, sf)
            End Sub
 
            Private Shared Function _Leistung_I_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Leistung_I_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            Private Shared Function _Leistung_I_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Leistung_I
            End Function
 
            Private Shared Sub _Leistung_I_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_I = v
            End Sub
 
            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Leistung_E slot.
            ''' </summary>
            Private Shared Sub _Leistung_E_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Leistung_E, sf)
            End Sub
 
            Private Shared Function _Leistung_E_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Leistung_E_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            Private Shared Function _Leistung_E_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Leistung_E
            End Function
 
            Private Shared Sub _Leistung_E_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_E = v
            End Sub
 
            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Tp_Position slot.
            ''' </summary>
            Private Shared Sub _Tp_Position_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Tp_Position, sf)
            End Sub
 
            Private Shared Function _Tp_Position_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Tp_Position_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            Private Shared Function _Tp_Position_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Tp_Position
            End Function
 
            Private Shared Sub _Tp_Position_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                d.ImplementationEntity.Tp_Position = v
            End Sub
 
            Private Shared Sub _Tp_Position_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Tp_Fr_Proz slot; the callback type uses Decimal to match the entry.
            ''' </summary>
            Private Shared Sub _Tp_Fr_Proz_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Labor01, DetailsClass, Decimal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Tp_Fr_Proz, sf)
            End Sub
 
            Private Shared Function _Tp_Fr_Proz_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Tp_Fr_Proz_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Returns the Decimal stored on the backing object.
            ''' </summary>
            Private Shared Function _Tp_Fr_Proz_GetImplementationValue(ByVal d As DetailsClass) As Decimal
                Return d.ImplementationEntity.Tp_Fr_Proz
            End Function
 
            Private Shared Sub _Tp_Fr_Proz_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.Tp_Fr_Proz = v
            End Sub
 
            Private Shared Sub _Tp_Fr_Proz_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _MWST reference slot to the runtime callback.
            ''' </summary>
            Private Shared Sub _MWST_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Labor01, DetailsClass, MWST).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWST, sf)
            End Sub
 
            ''' <summary>
            ''' Returns False, so the MWST reference is never read-only from this callback.
            ''' </summary>
            Private Shared Function _MWST_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _MWST_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Returns the untyped related implementation object, as declared in IImplementation,
            ''' with no wrapping.
            ''' </summary>
            Private Shared Function _MWST_GetCoreImplementationValue(ByVal d As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.MWST
            End Function
 
            ''' <summary>
            ''' Inside this class, the argument MWST means the shared Entry field, while Of MWST and
            ''' MWST.DetailsClass mean the entity type. The helper uses the entry and the _MWST slot
            ''' to return the MWST entity that wraps the backing object's raw reference.
            ''' </summary>
            Private Shared Function _MWST_GetImplementationValue(ByVal d As DetailsClass) As MWST
                Return d.GetImplementationValue(Of MWST, MWST.DetailsClass)(MWST, d._MWST)
            End Function
 
            Private Shared Sub _MWST_SetImplementationValue(ByVal d As DetailsClass, ByVal v As MWST)
                ' The lambda is how the helper writes the raw implementation into the backing
                ' object. Here i is the backing object and ev is the raw value taken from the MWST
                ' entity passed in as v.
                d.SetImplementationValue(Of MWST, MWST.DetailsClass)(MWST, d._MWST, Sub(i, ev) i.MWST = ev, v)
            End Sub
 
            ''' <summary>
            ''' Resyncs the _MWST slot with the backing object's current reference, using the MWST
            ''' entry to identify the property.
            ''' </summary>
            Private Shared Sub _MWST_Refresh(ByVal d As DetailsClass)
                d.RefreshNavigationProperty(Of MWST)(MWST, d._MWST)
            End Sub
 
            Private Shared Sub _MWST_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _Subtotal reference slot to the runtime callback.
            ''' </summary>
            Private Shared Sub _Subtotal_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Labor01, DetailsClass, Subtotal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Subtotal, sf)
            End Sub
 
            ''' <summary>
            ''' Returns False, so the Subtotal reference is never read-only from this callback.
            ''' </summary>
            Private Shared Function _Subtotal_ComputeIsReadOnly(ByVal e As Labor01) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
 
            Private Shared Sub _Subtotal_Validate(ByVal e As Labor01, ByVal r As EntityValidationResultsBuilder)
            End Sub
 
            ''' <summary>
            ''' Returns the untyped Subtotal implementation from the backing object.
            ''' </summary>
            Private Shared Function _Subtotal_GetCoreImplementationValue(ByVal d As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Subtotal
            End Function
 
            ''' <summary>
            ''' As with MWST, the argument Subtotal is the shared Entry field while the type
            ''' arguments name the Subtotal entity type.
            ''' </summary>
            Private Shared Function _Subtotal_GetImplementationValue(ByVal d As DetailsClass) As Subtotal
                Return d.GetImplementationValue(Of Subtotal, Subtotal.DetailsClass)(Subtotal, d._Subtotal)
            End Function
 
            Private Shared Sub _Subtotal_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Subtotal)
                ' The lambda writes the raw implementation into the backing object's Subtotal
                ' property.
                d.SetImplementationValue(Of Subtotal, Subtotal.DetailsClass)(Subtotal, d._Subtotal, Sub(i, ev) i.Subtotal = ev, v)
            End Sub
 
            Private Shared Sub _Subtotal_Refresh(ByVal d As DetailsClass)
                ' Resyncs the _Subtotal slot with the backing object's current Subtotal reference.
                d.RefreshNavigationProperty(Of Subtotal)(Subtotal, d._Subtotal)
            End Sub
 
            Private Shared Sub _Subtotal_OnValueChanged(ByVal e As Labor01)
            End Sub
 
            ''' <summary>
            ''' Exposes the _LaborChild01Collection slot to the runtime callback.
            ''' </summary>
            Private Shared Sub _LaborChild01Collection_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Labor01, DetailsClass, LaborChild01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborChild01Collection, sf)
            End Sub
 
            Private Shared Function _LaborChild01Collection_GetReferencedEntities(ByVal d As DetailsClass) As System.Collections.Generic.IEnumerable(Of LaborChild01)
                ' Produces typed LaborChild01 entities from the collection slot, using the
                ' LaborChild01Collection Entry to identify the relationship.
                Return d.GetReferencedEntities(Of LaborChild01, LaborChild01.DetailsClass)(LaborChild01Collection, d._LaborChild01Collection)
            End Function
 
            Private Shared Function _LaborChild01Collection_GetEntityCollection(ByVal d As DetailsClass) As System.Collections.IEnumerable
                ' Returns the backing object's untyped, non-generic child sequence; the typed view
                ' comes from GetReferencedEntities.
                Return d.ImplementationEntity.LaborChild01Collection
            End Function
        End Class
 
        ''' <summary>
        ''' The contract the backing object must meet. References are typed as IEntityImplementation
        ''' and the collection as a plain IEnumerable; the reference and collection callbacks above
        ''' turn these into typed Labor01-side entities.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation
 
            Property Id() As Int32
            Property RowVersion() As Byte()
            Property Erfassungscode() As String
            Property Laborcode() As String
            Property Leistung_D() As String
            Property Leistung_F() As String
            Property Leistung_I() As String
            Property Leistung_E() As String
            Property Tp_Position() As String
            Property Tp_Fr_Proz() As Decimal
            ''' <summary>
            ''' Holds the raw related implementation object, not an MWST entity;
            ''' _MWST_GetImplementationValue does the wrapping.
            ''' </summary>
            Property MWST() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            ''' <summary>
            ''' Like MWST, this holds the raw related implementation object.
            ''' </summary>
            Property Subtotal() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' ReadOnly, because child membership is changed through the collection, not by
            ''' replacing it.
            ''' </summary>
            ReadOnly Property LaborChild01Collection() As System.Collections.IEnumerable
        End Interface
 
    End Class
End Class

#End Region
