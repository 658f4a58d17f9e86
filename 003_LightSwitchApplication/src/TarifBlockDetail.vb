' Defines the TarifBlockDetail entity for a LightSwitch data model: seven stored values (an
' integer key, a byte-array row version, four strings and a decimal quantity) plus a reference to
' one parent TarifBlock. Each public property is a thin pass-through: its getter and setter hand
' this instance and a shared entry from PropertySetProperties to the static EntityDetails helpers.
' Each entry bundles delegates that reach the per-instance Data slot in DetailsClass, decide
' read-only state, validate, and read or write the matching member of the IImplementation object
' behind the entity. The instance constructor passes the new object to EntityDetails.Initialize
' right after the base entity is built, and from then on every accessor resolves through those
' details.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework

''' <summary>
''' Closing the generic base over TarifBlockDetail and its nested DetailsClass ties every static
''' EntityDetails helper used below to exactly this entity and its own property entries, so no
''' accessor needs a cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class TarifBlockDetail
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of TarifBlockDetail, TarifBlockDetail.DetailsClass)

    ''' <summary>
    ''' Initializes a new instance of <see cref="TarifBlockDetail"/>.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()

        ' Chains to the entity-set constructor with Nothing, so an instance built this way has no
        ' owning EntitySet passed in but still goes through the same details initialization as one
        ' built by the factory.
        Me.New(Nothing)

    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(entitySet As EntitySet(Of TarifBlockDetail))

        ' The base entity is constructed first because Initialize, on the next step, receives this
        ' object and needs the base part already in place.
        MyBase.New(entitySet)

        ' Prepares the DetailsClass for this instance. Every property getter and setter below goes
        ' through these details, so no accessor should be reached from code that runs before this
        ' line.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).Initialize(Me)

    End Sub

    ''' <summary>
    ''' Returns the running application object typed to this project's DataWorkspace; the value
    ''' comes from Application.Current and does not depend on this entity or its set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Application As Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property DataWorkspace As DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service
            ' and the service's workspace, and casts the result to the project's DataWorkspace.
            ' DirectCast throws InvalidCastException when the workspace is some other type instead
            ' of returning Nothing.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Integer key. Get and Set both pass this instance and the shared Id entry to EntityDetails,
    ''' which resolves the value through the entry's delegates; _Id_ComputeIsReadOnly answers False,
    ''' so that rule never makes the key read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id As Integer
        Get
            ' GetValue(Of Integer) must match the Integer entry type declared in
            ' PropertySetProperties.Id.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Byte-array row version. It is marked never browsable, so editor completion lists hide it,
    ''' but it reads and writes through the same entry mechanism as the visible properties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property RowVersion As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' String value with no read-only rule and no validation of its own (see
    ''' _ErfassungsCode_ComputeIsReadOnly and _ErfassungsCode_Validate); this file adds no check for
    ''' Nothing, empty or overlong text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property ErfassungsCode As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.ErfassungsCode)
        End Get
        Set(value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.ErfassungsCode, value)
        End Set
    End Property

    ''' <summary>
    ''' Second string code. It follows the same path as ErfassungsCode, with its own entry, so the
    ''' two values are stored and changed independently of each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Allcode As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Allcode)
        End Get
        Set(value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Allcode, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal quantity. No range check appears anywhere in this file, so zero or a negative amount
    ''' such as -1.5 passes SetValue here unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Anzahl As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Anzahl)
        End Get
        Set(value As Decimal)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.Anzahl, value)
        End Set
    End Property

    ''' <summary>
    ''' Text value resolved through the Bezeichnung entry; like the other strings it has an empty
    ''' validate delegate and a read-only rule that always answers False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Bezeichnung As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' String value carried through the Typ entry; no list of allowed values is enforced by any
    ''' code in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Typ As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Typ)
        End Get
        Set(value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Typ, value)
        End Set
    End Property

    ''' <summary>
    ''' Navigation to the parent TarifBlock. Unlike the scalar values it uses a reference entry,
    ''' whose delegates convert between the typed TarifBlock and the untyped IEntityImplementation
    ''' held in IImplementation.TarifBlock, and can refresh the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property TarifBlock As TarifBlock
        Get
            ' GetValue is typed to TarifBlock; the conversion from the stored implementation
            ' happens in _TarifBlock_GetImplementationValue, not here.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).GetValue(Of TarifBlock)(Me, DetailsClass.PropertySetProperties.TarifBlock)
        End Get
        Set(value As TarifBlock)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass).SetValue(Of TarifBlock)(Me, DetailsClass.PropertySetProperties.TarifBlock, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Per-instance details object. It holds one Data slot per property and the shared entity
    ''' Entry, and exposes Commands, Methods and Properties with concrete types. Its type arguments
    ''' bind together the entity, IImplementation, PropertySet and the entity's command and method
    ''' sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlockDetail, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifBlockDetail, DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifBlockDetail, DetailsClass))

        ''' <summary>
        ''' Entity-level registration of the creation, post-creation and save-with-errors callbacks;
        ''' assigned once in the shared constructor and shared by all instances.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Private Shared ReadOnly __TarifBlockDetailEntry As Entry

        ''' <summary>
        ''' Framework-owned slot for Id. Only _Id_Stub hands it out; the public Id accessors never
        ''' touch it directly.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte()).Data

        ''' <summary>
        ''' The remaining slots follow the same rule: one per property, each reached only through
        ''' its matching stub in PropertySetProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ErfassungsCode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Allcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Anzahl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data

        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Typ As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data

        ''' <summary>
        ''' Reference slot for TarifBlock. It is passed by name to GetImplementationValue,
        ''' SetImplementationValue and RefreshNavigationProperty in the TarifBlock delegates, so
        ''' those three helpers all work on the same slot.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlock As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock).Data
    
        ''' <summary>
        ''' Runs once, before DetailsClass is first used: registers the entity callbacks, then
        ''' touches PropertySetProperties.
        ''' </summary>
        Shared Sub New()

            ' The Entry constructor takes its delegates by position: the factory first, then the
            ' post-creation hook, then the save-with-errors check. Swapping two of them would bind
            ' the wrong routine.
            __TarifBlockDetailEntry = New Entry(AddressOf __TarifBlockDetail_CreateNew, AddressOf __TarifBlockDetail_Created, AddressOf __TarifBlockDetail_AllowSaveWithErrors)

            ' Reading this shared field forces PropertySetProperties to run its shared
            ' initializers now. That way every property entry exists before the first instance is
            ' built or any getter looks one up. initializeEntry is not read afterwards, because the read itself
            ' is the point. Without it, the entries would be created on first use instead.
            Dim initializeEntry = PropertySetProperties.Id
            
        End Sub

        ''' <summary>
        ''' Factory reached through the entity entry to build an instance inside a given set. It
        ''' uses the set-taking constructor, so Initialize runs exactly as for any other instance.
        ''' </summary>
        Private Shared Function __TarifBlockDetail_CreateNew(es As EntitySet(Of TarifBlockDetail)) As TarifBlockDetail

            Return New TarifBlockDetail(es)

        End Function

        ''' <summary>
        ''' Post-creation hook; its body is empty, so no property is preset when the factory creates
        ''' an instance.
        ''' </summary>
        Private Shared Sub __TarifBlockDetail_Created(e As TarifBlockDetail)

        End Sub

        ''' <summary>
        ''' Save-with-errors decision for one entity. The result never depends on e: it is False for
        ''' every instance.
        ''' </summary>
        Private Shared Function __TarifBlockDetail_AllowSaveWithErrors(e As TarifBlockDetail) As Boolean

            Dim result As Boolean = False

            Return result

        End Function
    
        ''' <summary>
        ''' Parameterless constructor with no body; per-instance setup comes from
        ''' EntityDetails.Initialize, called in the entity constructor.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base Commands with the same object typed to this entity's command set, so
        ''' callers can use it without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifBlockDetail, DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
    
        ''' <summary>
        ''' Same approach for Methods: the base value is returned unchanged, only with a concrete
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifBlockDetail, DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
    
        ''' <summary>
        ''' Typed as the nested PropertySet, which gives access to per-property objects such as
        ''' Properties.Anzahl or Properties.TarifBlock.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
    
        ''' <summary>
        ''' Typed view over the base property collection. Each getter asks the base for the item
        ''' registered under one PropertySetProperties entry and casts it to the matching property
        ''' type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of TarifBlockDetail, DetailsClass)

            ''' <summary>
            ''' Only chains to the base; items are looked up when a getter runs, not cached in
            ''' fields here.
            ''' </summary>
            Public Sub New()

                MyBase.New()

            End Sub

            ''' <summary>
            ''' TryCast returns Nothing instead of throwing when the item found is not an integer
            ''' storage property for this entity.
            ''' </summary>
            Public ReadOnly Property Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer))
                End Get
            End Property
            
            ''' <summary>
            ''' Byte-array storage property for RowVersion; the same TryCast rule applies, so a type
            ''' mismatch yields Nothing.
            ''' </summary>
            Public ReadOnly Property RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte()))
                End Get
            End Property
            
            ''' <summary>
            ''' The four string getters differ only in the entry they pass to GetItem; passing the
            ''' wrong entry would still compile but return another property's object.
            ''' </summary>
            Public ReadOnly Property ErfassungsCode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ErfassungsCode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Allcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Allcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal storage property for Anzahl, looked up with the Anzahl entry.
            ''' </summary>
            Public ReadOnly Property Anzahl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Anzahl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Typ As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Typ), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Returns a reference property rather than a storage property, matching the reference
            ''' entry declared for TarifBlock.
            ''' </summary>
            Public ReadOnly Property TarifBlock As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock)
                Get
                    Return TryCast(MyBase.GetItem(PropertySetProperties.TarifBlock), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock))
                End Get
            End Property
            
        End Class
        
        ''' <summary>
        ''' Holds one shared entry per property together with the routines the entries point to. The
        ''' class is Friend, so these entries can be reached only from inside this assembly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        Friend Class PropertySetProperties

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Entry for Id: its name, then the stub exposing the _Id slot, then the read-only,
            ''' validate, get, set and value-changed delegates, in that positional order.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer).Entry _
            ( _
                "Id" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer).Data)(AddressOf _Id_Stub) _
                , AddressOf _Id_ComputeIsReadOnly _
                , AddressOf _Id_Validate _
                , AddressOf _Id_GetImplementationValue _
                , AddressOf _Id_SetImplementationValue _
                , AddressOf _Id_OnValueChanged _
            )

            ''' <summary>
            ''' RowVersion entry; same layout as Id, typed to Byte().
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte()).Entry _
            ( _
                "RowVersion" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub) _
                , AddressOf _RowVersion_ComputeIsReadOnly _
                , AddressOf _RowVersion_Validate _
                , AddressOf _RowVersion_GetImplementationValue _
                , AddressOf _RowVersion_SetImplementationValue _
                , AddressOf _RowVersion_OnValueChanged _
            )

            ''' <summary>
            ''' The string entries keep the same delegate order, each naming its own routines, so a
            ''' mismatch between name and routine would bind the wrong slot.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ErfassungsCode As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Entry _
            ( _
                "ErfassungsCode" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data)(AddressOf _ErfassungsCode_Stub) _
                , AddressOf _ErfassungsCode_ComputeIsReadOnly _
                , AddressOf _ErfassungsCode_Validate _
                , AddressOf _ErfassungsCode_GetImplementationValue _
                , AddressOf _ErfassungsCode_SetImplementationValue _
                , AddressOf _ErfassungsCode_OnValueChanged _
            )

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Allcode As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Entry _
            ( _
                "Allcode" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data)(AddressOf _Allcode_Stub) _
                , AddressOf _Allcode_ComputeIsReadOnly _
                , AddressOf _Allcode_Validate _
                , AddressOf _Allcode_GetImplementationValue _
                , AddressOf _Allcode_SetImplementationValue _
                , AddressOf _Allcode_OnValueChanged _
            )

            ''' <summary>
            ''' Anzahl entry, typed to Decimal so that GetValue(Of Decimal) in the Anzahl property
            ''' matches it.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anzahl As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal).Entry _
            ( _
                "Anzahl" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal).Data)(AddressOf _Anzahl_Stub) _
                , AddressOf _Anzahl_ComputeIsReadOnly _
                , AddressOf _Anzahl_Validate _
                , AddressOf _Anzahl_GetImplementationValue _
                , AddressOf _Anzahl_SetImplementationValue _
                , AddressOf _Anzahl_OnValueChanged _
            )

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Entry _
            ( _
                "Bezeichnung" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub) _
                , AddressOf _Bezeichnung_ComputeIsReadOnly _
                , AddressOf _Bezeichnung_Validate _
                , AddressOf _Bezeichnung_GetImplementationValue _
                , AddressOf _Bezeichnung_SetImplementationValue _
                , AddressOf _Bezeichnung_OnValueChanged _
            )

            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Typ As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Entry _
            ( _
                "Typ" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data)(AddressOf _Typ_Stub) _
                , AddressOf _Typ_ComputeIsReadOnly _
                , AddressOf _Typ_Validate _
                , AddressOf _Typ_GetImplementationValue _
                , AddressOf _Typ_SetImplementationValue _
                , AddressOf _Typ_OnValueChanged _
            )

            ''' <summary>
            ''' The reference entry takes two more delegates than the storage entries: a core getter
            ''' returning the raw IEntityImplementation and a refresh routine, eight delegate
            ''' arguments in all after the name.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifBlock As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock).Entry _
            ( _
                "TarifBlock" _
                , New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock).Data)(AddressOf _TarifBlock_Stub) _
                , AddressOf _TarifBlock_ComputeIsReadOnly _
                , AddressOf _TarifBlock_Validate _
                , AddressOf _TarifBlock_GetCoreImplementationValue _
                , AddressOf _TarifBlock_GetImplementationValue _
                , AddressOf _TarifBlock_SetImplementationValue _
                , AddressOf _TarifBlock_Refresh _
                , AddressOf _TarifBlock_OnValueChanged _
            )

            ''' <summary>
            ''' Each stub is the only route by which the framework reaches a slot.
            ''' </summary>
            Private Shared Sub _Id_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Integer).Data), d As DetailsClass, sf As Object)
                ' Hands the _Id slot of details object d, together with the caller's state sf, to
                ' callback c.
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this rule never makes Id read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' Empty, so no validation result is ever added for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the key straight from the implementation object behind d, with no conversion.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(d As DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(d As DetailsClass, v As Integer)
                ' Writes the value into ImplementationEntity without any check; zero and negative
                ' keys are passed through as given.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' No reaction when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _RowVersion_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Byte()).Data), d As DetailsClass, sf As Object)
                ' Hands the _RowVersion slot to the callback in the same way as the other stubs.
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Always False, so RowVersion is never made read-only by this rule.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' No validation is added for the row version; a Nothing array produces no result here.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RowVersion_GetImplementationValue(d As DetailsClass) As Byte()
                ' Returns the array reference held by the implementation object.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(d As DetailsClass, v As Byte())
                ' Stores the given array in ImplementationEntity.RowVersion.
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _ErfassungsCode_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                ' Gives the callback access to the _ErfassungsCode slot.
                c(d, d._ErfassungsCode, sf)
            End Sub

            ''' <summary>
            ''' Always answers False; ErfassungsCode stays editable at every point in the entity's
            ''' life.
            ''' </summary>
            Private Shared Function _ErfassungsCode_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' Empty validate delegate: neither Nothing nor empty text is reported.
            ''' </summary>
            Private Shared Sub _ErfassungsCode_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _ErfassungsCode_GetImplementationValue(d As DetailsClass) As String
                ' Reads the string from the implementation member of the same name.
                Return d.ImplementationEntity.ErfassungsCode
            End Function
            
            Private Shared Sub _ErfassungsCode_SetImplementationValue(d As DetailsClass, v As String)
                ' Assigns the string unchanged; trimming or case changes do not happen here.
                d.ImplementationEntity.ErfassungsCode = v
            End Sub
            
            ''' <summary>
            ''' No side effect on change, so other properties are not updated when ErfassungsCode
            ''' changes.
            ''' </summary>
            Private Shared Sub _ErfassungsCode_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _Allcode_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                ' Stub for the _Allcode slot.
                c(d, d._Allcode, sf)
            End Sub

            ''' <summary>
            ''' Always False, like the other read-only rules.
            ''' </summary>
            Private Shared Function _Allcode_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' No check on Allcode is made here.
            ''' </summary>
            Private Shared Sub _Allcode_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Allcode_GetImplementationValue(d As DetailsClass) As String
                ' Reads Allcode from the implementation object.
                Return d.ImplementationEntity.Allcode
            End Function
            
            Private Shared Sub _Allcode_SetImplementationValue(d As DetailsClass, v As String)
                ' Writes Allcode to the implementation object as given.
                d.ImplementationEntity.Allcode = v
            End Sub
            
            ''' <summary>
            ''' No reaction to Allcode changes.
            ''' </summary>
            Private Shared Sub _Allcode_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _Anzahl_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, Decimal).Data), d As DetailsClass, sf As Object)
                ' Stub for the _Anzahl slot.
                c(d, d._Anzahl, sf)
            End Sub

            ''' <summary>
            ''' Always False, so the quantity can always be edited.
            ''' </summary>
            Private Shared Function _Anzahl_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' No rule is applied, so a quantity of 0 or -3.25 adds no validation result.
            ''' </summary>
            Private Shared Sub _Anzahl_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Anzahl_GetImplementationValue(d As DetailsClass) As Decimal
                ' Reads the decimal from the implementation object without rounding.
                Return d.ImplementationEntity.Anzahl
            End Function
            
            Private Shared Sub _Anzahl_SetImplementationValue(d As DetailsClass, v As Decimal)
                ' Stores the decimal as given; for example 2.5 is written as 2.5, with no scaling.
                d.ImplementationEntity.Anzahl = v
            End Sub
            
            ''' <summary>
            ''' No reaction on change; nothing derived from Anzahl is recalculated in this file.
            ''' </summary>
            Private Shared Sub _Anzahl_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _Bezeichnung_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                ' Stub for the _Bezeichnung slot.
                c(d, d._Bezeichnung, sf)
            End Sub

            ''' <summary>
            ''' Always False for Bezeichnung.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' Empty validate delegate for Bezeichnung.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_GetImplementationValue(d As DetailsClass) As String
                ' Reads Bezeichnung from the implementation object.
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(d As DetailsClass, v As String)
                ' Writes Bezeichnung to the implementation object.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            ''' <summary>
            ''' No reaction when Bezeichnung changes.
            ''' </summary>
            Private Shared Sub _Bezeichnung_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _Typ_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlockDetail, DetailsClass, String).Data), d As DetailsClass, sf As Object)
                ' Stub for the _Typ slot.
                c(d, d._Typ, sf)
            End Sub

            ''' <summary>
            ''' Always False for Typ.
            ''' </summary>
            Private Shared Function _Typ_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' No allowed-values check is made here for Typ.
            ''' </summary>
            Private Shared Sub _Typ_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Typ_GetImplementationValue(d As DetailsClass) As String
                ' Reads Typ from the implementation object.
                Return d.ImplementationEntity.Typ
            End Function
            
            Private Shared Sub _Typ_SetImplementationValue(d As DetailsClass, v As String)
                ' Writes Typ to the implementation object unchanged.
                d.ImplementationEntity.Typ = v
            End Sub
            
            ''' <summary>
            ''' No reaction when Typ changes.
            ''' </summary>
            Private Shared Sub _Typ_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
            Private Shared Sub _TarifBlock_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifBlockDetail, DetailsClass, TarifBlock).Data), d As DetailsClass, sf As Object)
                ' Stub for the _TarifBlock slot, the same slot the typed get, set and refresh
                ' helpers use.
                c(d, d._TarifBlock, sf)
            End Sub

            ''' <summary>
            ''' Always False, so the parent link can always be changed.
            ''' </summary>
            Private Shared Function _TarifBlock_ComputeIsReadOnly(e As TarifBlockDetail) As Boolean

                Dim result As Boolean = False

                Return result

            End Function
            
            ''' <summary>
            ''' Empty, so a missing parent is not reported by this entity.
            ''' </summary>
            Private Shared Sub _TarifBlock_Validate(e As TarifBlockDetail, r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _TarifBlock_GetCoreImplementationValue(d As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the parent in its untyped IEntityImplementation form, exactly as the
                ' implementation object holds it, with no conversion to TarifBlock.
                Return d.ImplementationEntity.TarifBlock
            End Function

            Private Shared Function _TarifBlock_GetImplementationValue(d As DetailsClass) As TarifBlock
                ' Converts through the base helper, keyed by the TarifBlock entry and the
                ' _TarifBlock slot, into the typed parent; the second type argument names the
                ' details class that the parent entity uses.
                Return d.GetImplementationValue(Of TarifBlock, TarifBlock.DetailsClass)(PropertySetProperties.TarifBlock, d._TarifBlock)
            End Function
            
            Private Shared Sub _TarifBlock_SetImplementationValue(d As DetailsClass, v As TarifBlock)
                ' The lambda is how the helper writes the new parent back into i.TarifBlock; the
                ' helper supplies both i and ev, so the conversion between typed and untyped
                ' parent stays inside the helper.
                d.SetImplementationValue(Of TarifBlock, TarifBlock.DetailsClass)(PropertySetProperties.TarifBlock, d._TarifBlock, Sub(i, ev) i.TarifBlock = ev, v)
            End Sub
            
            Private Shared Sub _TarifBlock_Refresh(d As DetailsClass)
                ' Re-reads the navigation link for the _TarifBlock slot through the base helper.
                d.RefreshNavigationProperty(Of TarifBlock)(PropertySetProperties.TarifBlock, d._TarifBlock)
            End Sub
            
            ''' <summary>
            ''' No reaction when the parent changes.
            ''' </summary>
            Private Shared Sub _TarifBlock_OnValueChanged(e As TarifBlockDetail)

            End Sub
            
        End Class
    
        ''' <summary>
        ''' Contract for the object reached as ImplementationEntity. Each get and set delegate in
        ''' PropertySetProperties reads or writes exactly one of these members.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Members mirror the entity properties one for one and share their types, except
            ''' TarifBlock.
            ''' </summary>
            Property Id As Integer
            Property RowVersion As Byte()
            Property ErfassungsCode As String
            Property Allcode As String
            Property Anzahl As Decimal
            Property Bezeichnung As String
            Property Typ As String
            ''' <summary>
            ''' Held as the untyped IEntityImplementation; _TarifBlock_GetCoreImplementationValue
            ''' returns it as is, and the typed TarifBlock is produced only through the details
            ''' helper.
            ''' </summary>
            Property TarifBlock As Microsoft.LightSwitch.Internal.IEntityImplementation
            
        End Interface
    End Class
    
End Class
