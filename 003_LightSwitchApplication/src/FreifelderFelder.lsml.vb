' Defines a LightSwitch entity with an integer Id, a RowVersion byte array, a Bezeichnung string
' and a single FreifelderGruppe reference. No property keeps its value in a field of the entity
' itself. Each public accessor calls EntityDetails.GetValue or SetValue with a shared entry from
' PropertySetProperties. That entry carries delegates that find the per-instance Data field in
' DetailsClass, decide read-only state, validate, move the value to and from the IImplementation
' backing object, and react to changes. The static constructor of DetailsClass registers the
' creation factory, the created hook and the save-with-errors predicate. An instance constructor
' must run EntityDetails.Initialize before any accessor is used.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base


''' <summary>
''' Sealed entity type whose base class is closed over this type and its DetailsClass, so the
''' generic EntityDetails helpers below can reach the typed details and property entries without
''' casts.
''' </summary>
<GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class FreifelderFelder
    Inherits EntityObject(Of FreifelderFelder, FreifelderFelder.DetailsClass)
    
    <DebuggerNonUserCodeAttribute()> _
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains to the set-taking constructor with Nothing, so both ways of creating the entity
        ' end in the same Initialize call.
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCodeAttribute()> _
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As EntitySet(Of FreifelderFelder))
        MyBase.New(entitySet)
        ' Runs only after the base constructor has received the entity set, and every property
        ' accessor below relies on the details state that this call sets up.
        EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).Initialize(Me)
    End Sub
    
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            ' Returns the running LightSwitch application through its shared Current member, typed
            ' as IApplication over this program's DataWorkspace.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' Walks from this entity's details to its entity set, then to that set's data service and the
    ''' workspace behind it; if any link in that chain is Nothing, member access throws
    ''' NullReferenceException before the cast is reached.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' DirectCast throws InvalidCastException if the workspace that owns
            ' the entity set is not this application's DataWorkspace. It never quietly returns
            ' Nothing for a wrong type.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCodeAttribute()> _
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id As Integer
        Get
            ' Passes the shared Id entry rather than a field, and the entry's stub delegate then
            ' locates this instance's _Id slot inside its DetailsClass.
            Return EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' Writes through the same shared entry, which carries the validate and OnValueChanged
            ' delegates declared for Id in PropertySetProperties.
            EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' EditorBrowsable Advanced keeps this member out of default completion lists while leaving it
    ''' public and usable.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    <DebuggerNonUserCodeAttribute()> _
    Public Property RowVersion As Byte()
        Get
            Return EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' The array reference passes straight to SetValue with no length or content check
            ' anywhere in this type.
            EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <DebuggerNonUserCodeAttribute()> _
    Public Property Bezeichnung As String
        Get
            ' Nothing is a possible result, because no validation delegate for Bezeichnung rejects
            ' an empty or missing string.
            Return EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one FreifelderGruppe, not a list, and it is backed by an EntityReferenceProperty
    ''' rather than a storage property, so reads and writes go through the navigation helpers
    ''' further down.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <DebuggerNonUserCodeAttribute()> _
    Public Property FreifelderGruppeCollection As FreifelderGruppe
        Get
            Return EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).GetValue(Of FreifelderGruppe)(Me, DetailsClass.PropertySetProperties.FreifelderGruppeCollection)
        End Get
        Set
            EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).SetValue(Of FreifelderGruppe)(Me, DetailsClass.PropertySetProperties.FreifelderGruppeCollection, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Per-entity details object: it owns the four Data slots, and its generic arguments bind the
    ''' implementation interface, property set, command set and method set to this entity.
    ''' </summary>
    <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <DebuggerNonUserCodeAttribute()> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderFelder.DetailsClass.IImplementation, FreifelderFelder.DetailsClass.PropertySet, EntityCommandSet(Of FreifelderFelder, FreifelderFelder.DetailsClass), EntityMethodSet(Of FreifelderFelder, FreifelderFelder.DetailsClass))
        
        ''' <summary>
        ''' Shared registration record built once in the static constructor from the factory,
        ''' created hook and save-with-errors delegates.
        ''' </summary>
        <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __FreifelderFelderEntry As EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).Entry
        ''' <summary>
        ''' Per-instance storage slots, one per property, which are reached only by the matching
        ''' stub delegates in PropertySetProperties and never directly by the accessors.
        ''' </summary>
        <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer).Data
        <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte()).Data
        <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String).Data
        ''' <summary>
        ''' Unlike the three storage slots above, this one is the data of a reference property and
        ''' is also handed to the navigation get, set and refresh helpers.
        ''' </summary>
        <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
        Private _FreifelderGruppeCollection As EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe).Data
        
        Shared Sub New()
            ' The Entry arguments are, in order, a factory that builds an entity for a given set,
            ' a hook run after creation, and a predicate deciding whether an entity may be saved
            ' with errors.
            __FreifelderFelderEntry = New EntityDetails(Of FreifelderFelder, FreifelderFelder.DetailsClass).Entry( _
                New Func(Of EntitySet(Of FreifelderFelder), FreifelderFelder)(AddressOf __FreifelderFelder_CreateNew), _
                New Action(Of FreifelderFelder)(AddressOf __FreifelderFelder_Created), _
                New Func(Of FreifelderFelder, Boolean)(AddressOf __FreifelderFelder_AllowSaveWithErrors))
            ' Reading one field of PropertySetProperties forces its shared initializers to
            ' run, so all four property entries exist by the time this static constructor
            ' returns. The local initializeEntry is never used. Removing the line drops that guarantee.
            Dim initializeEntry As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer).Entry = PropertySetProperties.Id
        End Sub
        
        Private Shared Function __FreifelderFelder_CreateNew(ByVal es As EntitySet(Of FreifelderFelder)) As FreifelderFelder
            ' Uses the set-taking constructor, so an entity made by the factory is tied to the set
            ' and already initialized.
            Return New FreifelderFelder(es)
        End Function
        
        ''' <summary>
        ''' Empty, so creation adds nothing beyond what the entity constructor and Initialize
        ''' already do.
        ''' </summary>
        Private Shared Sub __FreifelderFelder_Created(ByVal e As FreifelderFelder)
            ' NOP
        End Sub
        
        Private Shared Function __FreifelderFelder_AllowSaveWithErrors(ByVal e As FreifelderFelder) As Boolean
            ' Returns False for every entity, whatever its state or errors.
            Return False
        End Function
        
        Public Sub New()
        End Sub
        
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of FreifelderFelder, FreifelderFelder.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of FreifelderFelder, FreifelderFelder.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the base member only to give it the concrete PropertySet type, so callers can
        ''' read Properties.Id and the others without a cast; the same pattern holds for Commands
        ''' and Methods above.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As FreifelderFelder.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        '  The set of properties in this entity
        <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <DebuggerNonUserCodeAttribute()> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of FreifelderFelder, FreifelderFelder.DetailsClass)
            
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Looks the property up by its shared entry; TryCast yields Nothing rather than
            ''' throwing if the stored item is not of the expected storage-property type.
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.Id), EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte())
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.RowVersion), EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung() As EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.Bezeichnung), EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the reference-property wrapper, which, unlike the three storage wrappers,
            ''' exposes the navigation side of the FreifelderGruppe link.
            ''' </summary>
            Public ReadOnly Property FreifelderGruppeCollection() As EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.FreifelderGruppeCollection), EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe))
                End Get
            End Property
            
        End Class
        
        ''' <summary>
        ''' Holds one shared entry per property; each entry pairs the property name with the
        ''' delegates that the EntityDetails helpers call, so adding a property means adding an
        ''' entry, a Data slot in DetailsClass and a member in IImplementation together.
        ''' </summary>
        <GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <DebuggerNonUserCodeAttribute()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Storage entries take six delegates after the name: stub, read-only check,
            ''' validation, implementation getter, implementation setter and change hook.
            ''' </summary>
            <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As New EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer).Entry( _
                "Id", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer).Data)(AddressOf _Id_Stub), _
                AddressOf _Id_ComputeIsReadOnly, _
                AddressOf _Id_Validate, _
                AddressOf _Id_GetImplementationValue, _
                AddressOf _Id_SetImplementationValue, _
                AddressOf _Id_OnValueChanged)
            <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As New EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte()).Entry( _
                "RowVersion", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), _
                AddressOf _RowVersion_ComputeIsReadOnly, _
                AddressOf _RowVersion_Validate, _
                AddressOf _RowVersion_GetImplementationValue, _
                AddressOf _RowVersion_SetImplementationValue, _
                AddressOf _RowVersion_OnValueChanged)
            <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As New EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String).Entry( _
                "Bezeichnung", _
                New DetailsStub(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), _
                AddressOf _Bezeichnung_ComputeIsReadOnly, _
                AddressOf _Bezeichnung_Validate, _
                AddressOf _Bezeichnung_GetImplementationValue, _
                AddressOf _Bezeichnung_SetImplementationValue, _
                AddressOf _Bezeichnung_OnValueChanged)
            ''' <summary>
            ''' Reference entries take two more delegates than storage entries: a getter of the raw
            ''' IEntityImplementation and a refresh routine, placed around the typed getter and
            ''' setter.
            ''' </summary>
            <DebuggerBrowsableAttribute(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FreifelderGruppeCollection As New EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe).Entry( _
                "FreifelderGruppeCollection", _
                New DetailsStub(Of DetailsClass, EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe).Data)(AddressOf _FreifelderGruppeCollection_Stub), _
                AddressOf _FreifelderGruppeCollection_ComputeIsReadOnly, _
                AddressOf _FreifelderGruppeCollection_Validate, _
                AddressOf _FreifelderGruppeCollection_GetCoreImplementationValue, _
                AddressOf _FreifelderGruppeCollection_GetImplementationValue, _
                AddressOf _FreifelderGruppeCollection_SetImplementationValue, _
                AddressOf _FreifelderGruppeCollection_Refresh, _
                AddressOf _FreifelderGruppeCollection_OnValueChanged)
            
            <DebuggerNonUserCodeAttribute()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Hands the callback this instance's _Id slot together with the unchanged sf argument,
            ''' which is how a shared entry works on per-instance data without storing any itself.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Integer).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Always False, so Id is never reported as read-only by this entity type.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As FreifelderFelder) As Boolean
                Dim result As Boolean = False
                
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so Id has no property-level validation rules here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As FreifelderFelder, ByVal r As EntityValidationResultsBuilder)
                ' NOP
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As DetailsClass) As Integer
                ' Reads from the IImplementation backing object rather than from the _Id slot; the
                ' get and set implementation delegates are the bridge between the two.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            Private Shared Sub _Id_OnValueChanged(ByVal e As FreifelderFelder)
                ' NOP
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, Byte()).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Same pattern as the Id stub, passing the _RowVersion slot instead.
                c.Invoke(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As FreifelderFelder) As Boolean
                ' Always False, so RowVersion can be written through its public setter like any
                ' other property.
                Dim result As Boolean = False
                
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As FreifelderFelder, ByVal r As EntityValidationResultsBuilder)
                ' NOP
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As DetailsClass) As Byte()
                ' Returns the backing object's array itself, with no copy made in this delegate.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As FreifelderFelder)
                ' NOP
            End Sub
            
            Private Shared Sub _Bezeichnung_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Same stub pattern, passing the _Bezeichnung slot.
                c.Invoke(d, d._Bezeichnung, sf)
            End Sub
            
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As FreifelderFelder) As Boolean
                Dim result As Boolean = False
                
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so any string, including Nothing, passes validation at this layer.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As FreifelderFelder, ByVal r As EntityValidationResultsBuilder)
                ' NOP
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                ' Stores the string unchanged; there is no trimming and no length check.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As FreifelderFelder)
                ' NOP
            End Sub
            
            Private Shared Sub _FreifelderGruppeCollection_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of FreifelderFelder, FreifelderFelder.DetailsClass, FreifelderGruppe).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Same stub pattern, passing the reference slot _FreifelderGruppeCollection.
                c.Invoke(d, d._FreifelderGruppeCollection, sf)
            End Sub
            
            Private Shared Function _FreifelderGruppeCollection_ComputeIsReadOnly(ByVal e As FreifelderFelder) As Boolean
                ' Always False, so the reference can be reassigned through the public setter.
                Dim result As Boolean = False
                
                Return result
            End Function
            
            Private Shared Sub _FreifelderGruppeCollection_Validate(ByVal e As FreifelderFelder, ByVal r As EntityValidationResultsBuilder)
                ' NOP
            End Sub
            
            Private Shared Function _FreifelderGruppeCollection_GetCoreImplementationValue(ByVal d As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the raw backing implementation of the referenced row, typed only as
                ' IEntityImplementation, with no entity wrapper around it.
                Return d.ImplementationEntity.FreifelderGruppeCollection
            End Function
            
            Private Shared Function _FreifelderGruppeCollection_GetImplementationValue(ByVal d As DetailsClass) As FreifelderGruppe
                ' Turns the raw backing reference into a typed FreifelderGruppe entity by way of
                ' the base helper, using this property's shared entry and this instance's Data
                ' slot.
                Return d.GetImplementationValue(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)(FreifelderGruppeCollection, d._FreifelderGruppeCollection)
            End Function
            
            Private Shared Sub _FreifelderGruppeCollection_SetImplementationValue(ByVal d As DetailsClass, ByVal v As FreifelderGruppe)
                ' The helper receives the entry, the slot, a write-back lambda and the new entity
                ' v; the lambda stores the implementation-level value ev into the backing object's
                ' reference member.
                d.SetImplementationValue(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)( _
                    FreifelderGruppeCollection, _
                    d._FreifelderGruppeCollection, _
                    Sub (i, ev)
                     ' Assigns an IEntityImplementation, matching the interface member type,
                     ' rather than the FreifelderGruppe entity.
                     i.FreifelderGruppeCollection = ev
                    End Sub, _
                    v)
            End Sub
            
            Private Shared Sub _FreifelderGruppeCollection_Refresh(ByVal d As DetailsClass)
                ' Asks the base helper to reload the navigation value for this reference from its
                ' entry and Data slot.
                d.RefreshNavigationProperty(Of FreifelderGruppe)(FreifelderGruppeCollection, d._FreifelderGruppeCollection)
            End Sub
            
            ''' <summary>
            ''' Empty, so a change of the referenced group triggers no extra logic in this type.
            ''' </summary>
            Private Shared Sub _FreifelderGruppeCollection_OnValueChanged(ByVal e As FreifelderFelder)
                ' NOP
            End Sub
            
        End Class
        
        '  The interface that declares the underlying properties to support this entity
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Each interface member matches one entry in PropertySetProperties and is read and
            ''' written only by that entry's implementation delegates.
            ''' </summary>
            Property Id As Integer
            
            Property RowVersion As Byte()
            
            Property Bezeichnung As String
            
            ''' <summary>
            ''' Typed as IEntityImplementation rather than FreifelderGruppe; the conversion to and
            ''' from the entity type happens in the reference delegates above.
            ''' </summary>
            Property FreifelderGruppeCollection As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
    End Class
    
End Class
