' Defines the LightSwitch details object that sits behind each ReOffKopf entity. Its shared
' constructor builds one Entry that hands the framework three callbacks: a factory, an
' after-create hook and a save-with-errors rule. Each instance holds one Data slot per storage,
' computed, reference and collection property. The nested PropertySet turns descriptors from
' PropertySetProperties into typed property objects through GetItem. Data flows from these slots
' through the base EntityDetails, which exposes them as Commands, Methods and Properties, each
' typed by the generic arguments in the Inherits clause.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base



Partial Public NotInheritable Class ReOffKopf
    Inherits EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

    #Region "ReOffKopf"
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Partial Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of ReOffKopf, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, EntityCommandSet(Of ReOffKopf, DetailsClass), EntityMethodSet(Of ReOffKopf, DetailsClass))
        
        ''' <summary>
        ''' The one Entry shared by every ReOffKopf. It is written once, in the shared constructor,
        ''' and never changes afterwards, because it is ReadOnly and Shared.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ReOffKopfEntry As EntityDetails(Of ReOffKopf, DetailsClass).Entry
        ''' <summary>
        ''' Storage Data slots start here. The type argument fixes what each one holds: Integer
        ''' cannot be Nothing, so Id is always a number.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data
        ''' <summary>
        ''' Byte() is a reference type, so this slot can hold Nothing, unlike the Integer Id above
        ''' it.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of ReOffKopf, DetailsClass, Byte()).Data
        ''' <summary>
        ''' Wrapped in Nullable, so RG_ID may be empty, while RechOff and Rechnung_An below always
        ''' carry an Integer.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RG_ID As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Integer)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RechOff As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Rechnung_An As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data
        ''' <summary>
        ''' Plain Date, not Nullable, so both Behandlung fields always hold a date value.
        ''' Unfalldatum further down is the Nullable one and may be empty.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Behandlung_von As EntityStorageProperty(Of ReOffKopf, DetailsClass, Date).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Behandlung_bis As EntityStorageProperty(Of ReOffKopf, DetailsClass, Date).Data
        ''' <summary>
        ''' Nullable(Of Boolean) gives three states, True, False and Nothing, so code must not treat
        ''' Nothing as False without deciding to.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Rechnung_abgeschlossen As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Boolean)).Data
        ''' <summary>
        ''' String is a reference type, so Vers_Nummer can be Nothing as well as an empty string.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vers_Nummer As EntityStorageProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Unfalldatum As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Date)).Data
        ''' <summary>
        ''' Both money-like fields, Tp_Wert and Anzahlung, are Nullable(Of Decimal) and may be
        ''' empty. The computed GesamtTotal below is a plain Decimal.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Wert As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anzahlung As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal)).Data
        ''' <summary>
        ''' Computed Data slots start here. EntityComputedProperty wraps values the entity derives
        ''' instead of storing them, and each slot's type argument fixes the result type.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReAnrede As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReOffName As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PatName As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReAdresse As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReAdresse1 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RePlzOrt As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PatAdresse As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PatAdresse1 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PatPlzOrt As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        ''' <summary>
        ''' Laufzeit is a computed Integer, so its value always has a number, with no empty state.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Laufzeit As EntityComputedProperty(Of ReOffKopf, DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _GesamtTotal As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        ''' <summary>
        ''' PatRecall is a computed plain Date, not Nullable, so it can never report "no date".
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PatRecall As EntityComputedProperty(Of ReOffKopf, DetailsClass, Date).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Abgelaufen As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        ''' <summary>
        ''' Typ sits among the computed slots, but it is declared as EntityStorageProperty, so it is
        ''' stored like the fields above rather than derived.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Typ As EntityStorageProperty(Of ReOffKopf, DetailsClass, String).Data
        ''' <summary>
        ''' Six computed String slots, SubtotBez1 to SubtotBez6, are paired by number with the six
        ''' computed Decimal slots SubtotTP1 to SubtotTP6 that follow.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez1 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez2 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez3 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez4 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez5 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotBez6 As EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP1 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP2 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP3 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP4 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP5 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SubtotTP6 As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data
        ''' <summary>
        ''' Reference Data slots start here. Each holds at most one related entity of the named
        ''' type, such as Patient or Garant.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Patient As EntityReferenceProperty(Of ReOffKopf, DetailsClass, Patient).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModusTarif As EntityReferenceProperty(Of ReOffKopf, DetailsClass, ModusTarif).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MWST As EntityReferenceProperty(Of ReOffKopf, DetailsClass, MWST).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Garant As EntityReferenceProperty(Of ReOffKopf, DetailsClass, Garant).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Zahlungskonditionen As EntityReferenceProperty(Of ReOffKopf, DetailsClass, Zahlungskonditionen).Data
        ''' <summary>
        ''' The only collection slot. It holds the many ReOffPos entities related to this ReOffKopf,
        ''' not a single reference.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReOffPosCollection As EntityCollectionProperty(Of ReOffKopf, DetailsClass, ReOffPos).Data
        ''' <summary>
        ''' Numbers is a single reference, like Patient above, not a collection.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Numbers As EntityReferenceProperty(Of ReOffKopf, DetailsClass, Numbers).Data
        
        ''' <summary>
        ''' Runs once per application domain, before DetailsClass is first used, so the Entry and
        ''' the descriptor touch below both happen before any instance exists.
        ''' </summary>
        Shared Sub New()
            
            ' The three callbacks are bound by AddressOf. The framework calls them through this
            ' Entry: CreateNew to build an entity for a set, Created after creation, and
            ' AllowSaveWithErrors when deciding on a save with errors.
            __ReOffKopfEntry = New EntityDetails(Of ReOffKopf, DetailsClass).Entry(AddressOf __ReOffKopf_CreateNew, AddressOf __ReOffKopf_Created, AddressOf __ReOffKopf_AllowSaveWithErrors)
            
            ' The local variable is never used. Reading PropertySetProperties.Id only makes that
            ' type's shared members get touched inside this shared constructor, so the read must
            ' stay even though nothing else refers to it.
            Dim initializeEntry As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Entry = PropertySetProperties.Id
            
        End Sub
        
        ''' <summary>
        ''' Factory given to the Entry. It passes the EntitySet to the ReOffKopf constructor, so
        ''' each new entity is created with the set that asked for it.
        ''' </summary>
        Private Shared Function __ReOffKopf_CreateNew(es As EntitySet(Of ReOffKopf)) As ReOffKopf
            Return New ReOffKopf(es)
        End Function
        
        ''' <summary>
        ''' After-create hook with an empty body. Creating a ReOffKopf through the Entry sets no
        ''' extra values at this point.
        ''' </summary>
        Private Shared Sub __ReOffKopf_Created(e As ReOffKopf)   
        End Sub 
        
        ''' <summary>
        ''' Returns False for every entity, whatever its state. Through the Entry this makes the
        ''' framework refuse a save while this entity has validation errors.
        ''' </summary>
        Private Shared Function __ReOffKopf_AllowSaveWithErrors(e As ReOffKopf) As Boolean
            Return False
        End Function
        
        ''' <summary>
        ''' Empty instance constructor. Per-instance setup is left to EntityDetails and the shared
        ''' constructor, so no field is assigned here.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member of the same name. The getter just forwards to MyBase, so
        ''' callers get the very object the base holds, typed as EntityCommandSet for ReOffKopf.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of ReOffKopf, DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as Commands. It forwards to MyBase.Methods, and its type matches the last
        ''' generic argument of the Inherits clause.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of ReOffKopf, DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Forwards to MyBase.Properties. Because PropertySet is a generic argument of
        ''' EntityDetails, callers get the nested PropertySet below and can reach typed members such
        ''' as Properties.Id.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Partial Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of ReOffKopf, DetailsClass)
            
            ''' <summary>
            ''' Empty constructor. Each lookup below goes through EntityPropertySet.GetItem, so no
            ''' field of PropertySet needs setting up.
            ''' </summary>
            Public Sub New()
            End Sub
            
            '''<Summary>
            ''' Gets the stored property named 'Id'.
            '''</Summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer)
                Get
                    ' The pattern for every getter: GetItem finds the property object keyed by the
                    ' descriptor from PropertySetProperties, and TryCast narrows it. If the item
                    ' is not exactly EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer),
                    ' TryCast yields Nothing instead of throwing.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Id), EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'RowVersion'.
            '''</Summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Byte())
                Get
                    ' The cast type must match the field exactly. For RowVersion, that means
                    ' Byte(), the same type argument as _RowVersion. A different type argument
                    ' here would make TryCast return Nothing.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RowVersion), EntityStorageProperty(Of ReOffKopf, DetailsClass, Byte()))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'RG_ID'.
            '''</Summary>
            Public ReadOnly Property RG_ID() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Integer))
                Get
                    ' The type argument is Nullable(Of Integer), matching _RG_ID. Casting to plain
                    ' Integer would be a different generic type and would yield Nothing.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RG_ID), EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Integer)))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'RechOff'.
            '''</Summary>
            Public ReadOnly Property RechOff() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer)
                Get
                    ' RechOff uses plain Integer, matching the non-nullable _RechOff slot.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RechOff), EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Rechnung_An'.
            '''</Summary>
            Public ReadOnly Property Rechnung_An() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer)
                Get
                    ' Rechnung_An is also plain Integer, so the typed property never offers an
                    ' empty value.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Rechnung_An), EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Behandlung_von'.
            '''</Summary>
            Public ReadOnly Property Behandlung_von() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Date)
                Get
                    ' Behandlung_von is a non-nullable Date, matching _Behandlung_von, so the cast
                    ' must name Date, not Nullable(Of Date).
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Behandlung_von), EntityStorageProperty(Of ReOffKopf, DetailsClass, Date))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Behandlung_bis'.
            '''</Summary>
            Public ReadOnly Property Behandlung_bis() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Date)
                Get
                    ' Behandlung_bis mirrors Behandlung_von: same Date type argument, with a
                    ' different descriptor key.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Behandlung_bis), EntityStorageProperty(Of ReOffKopf, DetailsClass, Date))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Rechnung_abgeschlossen'.
            '''</Summary>
            Public ReadOnly Property Rechnung_abgeschlossen() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Boolean))
                Get
                    ' The type argument is Nullable(Of Boolean). Callers get a property whose
                    ' value may be True, False or Nothing.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Rechnung_abgeschlossen), EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Boolean)))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Vers_Nummer'.
            '''</Summary>
            Public ReadOnly Property Vers_Nummer() As EntityStorageProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' String type argument. The value may be Nothing or empty, and this getter
                    ' does not tell the two apart.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Vers_Nummer), EntityStorageProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Unfalldatum'.
            '''</Summary>
            Public ReadOnly Property Unfalldatum() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Date))
                Get
                    ' Unfalldatum is the one stored Date exposed here as Nullable, unlike
                    ' Behandlung_von and Behandlung_bis.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Unfalldatum), EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Tp_Wert'.
            '''</Summary>
            Public ReadOnly Property Tp_Wert() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    ' Tp_Wert uses Nullable(Of Decimal), matching _Tp_Wert, so callers must handle
                    ' an empty value before doing arithmetic.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Tp_Wert), EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            '''<Summary>
            ''' Gets the stored property named 'Anzahlung'.
            '''</Summary>
            Public ReadOnly Property Anzahlung() As EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    ' Anzahlung has the same Nullable(Of Decimal) type as Tp_Wert. A caller adding
                    ' the two must handle Nothing on either side.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Anzahlung), EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'ReAnrede'.
            '''</Summary>
            Public ReadOnly Property ReAnrede() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' From here on the getters cast to EntityComputedProperty instead of
                    ' EntityStorageProperty. Casting a computed item to the storage type would
                    ' give Nothing.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ReAnrede), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'ReOffName'.
            '''</Summary>
            Public ReadOnly Property ReOffName() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' A computed String, keyed by the ReOffName descriptor. Lookup and cast follow
                    ' the same pattern as ReAnrede.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ReOffName), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'PatName'.
            '''</Summary>
            Public ReadOnly Property PatName() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' PatName is a computed String and follows the same lookup and cast.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.PatName), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'ReAdresse'.
            '''</Summary>
            Public ReadOnly Property ReAdresse() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' ReAdresse and ReAdresse1 are separate computed Strings with separate
                    ' descriptors, so each needs its own getter and key.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ReAdresse), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'ReAdresse1'.
            '''</Summary>
            Public ReadOnly Property ReAdresse1() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' The ReAdresse1 descriptor differs from ReAdresse only by its trailing 1.
                    ' Mixing up the keys would return the wrong property without any error.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.ReAdresse1), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'RePlzOrt'.
            '''</Summary>
            Public ReadOnly Property RePlzOrt() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' A computed String, like the address getters above it.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.RePlzOrt), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'PatAdresse'.
            '''</Summary>
            Public ReadOnly Property PatAdresse() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' PatAdresse repeats the Re address pattern for the patient fields, with its
                    ' own computed String descriptor.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.PatAdresse), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'PatAdresse1'.
            '''</Summary>
            Public ReadOnly Property PatAdresse1() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' The PatAdresse1 key must stay distinct from PatAdresse, for the same reason
                    ' as ReAdresse1.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.PatAdresse1), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'PatPlzOrt'.
            '''</Summary>
            Public ReadOnly Property PatPlzOrt() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' PatPlzOrt is the last of the computed String address getters.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.PatPlzOrt), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'Laufzeit'.
            '''</Summary>
            Public ReadOnly Property Laufzeit() As EntityComputedProperty(Of ReOffKopf, DetailsClass, Integer)
                Get
                    ' A computed Integer, matching _Laufzeit. The result has no empty state,
                    ' unlike the Nullable stored numbers.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Laufzeit), EntityComputedProperty(Of ReOffKopf, DetailsClass, Integer))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'GesamtTotal'.
            '''</Summary>
            Public ReadOnly Property GesamtTotal() As EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    ' Computed Decimal, matching _GesamtTotal. Callers always receive a number
                    ' here, even though Tp_Wert and Anzahlung may be empty.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.GesamtTotal), EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'PatRecall'.
            '''</Summary>
            Public ReadOnly Property PatRecall() As EntityComputedProperty(Of ReOffKopf, DetailsClass, Date)
                Get
                    ' Computed plain Date, matching _PatRecall, so the cast names Date rather than
                    ' Nullable(Of Date).
                    Return TryCast(MyBase.GetItem(PropertySetProperties.PatRecall), EntityComputedProperty(Of ReOffKopf, DetailsClass, Date))
                End Get
            End Property
            '''<Summary>
            ''' Gets the computed property named 'Abgelaufen'.
            '''</Summary>
            Public ReadOnly Property Abgelaufen() As EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' Abgelaufen is a computed String. It is the last getter in PropertySet, and
                    ' it uses the same GetItem and TryCast pattern as every getter above.
                    Return TryCast(MyBase.GetItem(PropertySetProperties.Abgelaufen), EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property
            
        End Class
    End Class
    #End Region
    
End Class
