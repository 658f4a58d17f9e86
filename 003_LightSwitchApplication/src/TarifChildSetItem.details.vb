' Defines the TarifChildSetItem entity for a LightSwitch data model: nine stored values (an
' integer Id, a RowVersion byte array and seven strings) plus a TarifID link to a TarifSetItem.
' The public properties hold no data themselves. Each get or set goes to EntityDetails.GetValue or
' SetValue along with a shared Entry from PropertySetProperties. The framework then uses that
' Entry's callbacks to reach either the per-instance Data field in DetailsClass (through the _Stub
' method) or the IImplementation object behind the entity (through Get/SetImplementationValue).
' DetailsClass.PropertySet exposes the same properties as typed property objects, which it finds
' by Entry. Every read-only, validation and change hook here returns False or does nothing.
Imports System
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
''' <summary>
''' Sealed entity type whose EntityObject base is tied to DetailsClass. Every property below stores
''' nothing in the entity object and defers to that details class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class TarifChildSetItem
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of TarifChildSetItem, TarifChildSetItem.DetailsClass)

#Region "Entity Constructor"

    ''' <summary>
    ''' Parameterless constructor. It chains to the set-taking constructor with Nothing, so default
    ''' values are still applied through Initialize even when no entity set is given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Passing Nothing keeps a single initialization path, so the two constructors cannot drift
        ' apart in what they set up.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Constructor used by __TarifChildSetItem_CreateNew in DetailsClass; it receives the entity
    ''' set the new item is created for.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of TarifChildSetItem))
        ' VB requires base construction first, so the set is handed to EntityObject before
        ' Initialize runs. Initialize then fills in default property values through the details
        ' class for this new instance.
        MyBase.New(entitySet)

        'Initialize default property values
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).Initialize(Me)

    End Sub

#End Region

#Region "Application and DataWorkspace methods"

    ''' <summary>
    ''' Gives members of this class the running application, typed to this program's DataWorkspace.
    ''' It comes from the process-wide Application.Current, not from the entity's own set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' If the entity has no EntitySet, the member chain reaches Nothing and raises a
    ''' NullReferenceException. An entity built with the parameterless constructor can hit this.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' Returns the workspace that owns this entity's set, reached through Details,
            ' EntitySet and DataService, not the one from Application. The CType fails if
            ' that workspace is of another type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

#End Region

#Region "Properties"

    ''' <summary>
    ''' Integer key of the row. Both accessors pass PropertySetProperties.Id to EntityDetails, which
    ''' reaches this instance's _Id data through the Entry's _Id_Stub callback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Id As Integer
        Get
            ' GetValue(Of Integer) must use the same type argument that the Id Entry was declared
            ' with, Integer. A mismatched type argument would not line up with the
            ' EntityStorageProperty(Of ..., Integer) behind the entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of Integer)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' Assignment goes through SetValue rather than a field, so the framework's change
            ' handling and the entry's OnValueChanged hook run for the new value.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of Integer)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Row version bytes for the record. EditorBrowsable Advanced keeps it out of default
    ''' IntelliSense listings, but code can still read and write it like any other property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)> Public Property RowVersion As Byte()
        Get
            ' The array reference travels through GetValue typed as Byte(). A caller that wants to
            ' keep an earlier version should hold its own array rather than compare against later
            ' reads.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of Byte())(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of Byte())(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' String property backed by the Erfassungscode Entry. The getter and setter follow the same
    ''' GetValue/SetValue route as Id, with String as the type argument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Erfassungscode As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property

    ''' <summary>
    ''' String property backed by the Tarifcode Entry. Values go through EntityDetails, so the
    ''' entry's Validate and OnValueChanged callbacks apply to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Tarifcode As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Tarifcode)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Tarifcode, value)
        End Set
    End Property

    ''' <summary>
    ''' String property for Leistung_D. Storage is reached by the Leistung_D Entry, not by any field
    ''' of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Leistung_D As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property

    ''' <summary>
    ''' String property for Leistung_F. It follows the same pattern as Leistung_D; only the Entry
    ''' differs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Leistung_F As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property

    ''' <summary>
    ''' String property for Leistung_I, read and written through its own Entry in
    ''' PropertySetProperties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Leistung_I As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property

    ''' <summary>
    ''' String property for Leistung_E. Adding or renaming a property like this one needs a matching
    ''' Entry, Data field, PropertySet member, callbacks and IImplementation member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Leistung_E As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property

    ''' <summary>
    ''' String property Typ, stored through the Typ Entry like the other strings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property Typ As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Typ)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of String)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.Typ, value)
        End Set
    End Property

    ''' <summary>
    ''' Navigation property. Despite the name, its value is the related TarifSetItem entity, not a
    ''' key number. Setting it changes which TarifSetItem this item points to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> Public Property TarifID As TarifSetItem
        Get
            ' Uses GetValue(Of TarifSetItem) with a reference Entry. The framework resolves the
            ' value through _TarifID_GetImplementationValue, not a plain storage slot.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).GetValue(Of TarifSetItem)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.TarifID)
        End Get
        Set(ByVal value As TarifSetItem)
            ' Setting a TarifSetItem reaches _TarifID_SetImplementationValue. There the lambda
            ' writes the implementation-level reference, IImplementation.TarifID.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).SetValue(Of TarifSetItem)(Me, TarifChildSetItem.DetailsClass.PropertySetProperties.TarifID, value)
        End Set
    End Property

#End Region

#Region "Details Class"

    ''' <summary>
    ''' Per-entity details object. Its generic base ties together the entity, this class,
    ''' IImplementation, PropertySet and the command and method sets. It owns one Data field per
    ''' property, and EditorBrowsable Never hides it from IntelliSense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), System.Diagnostics.DebuggerNonUserCodeAttribute(), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifChildSetItem.DetailsClass.IImplementation, TarifChildSetItem.DetailsClass.PropertySet, EntityCommandSet(Of TarifChildSetItem, TarifChildSetItem.DetailsClass), EntityMethodSet(Of TarifChildSetItem, TarifChildSetItem.DetailsClass))

        ''' <summary>
        ''' A single shared Entry for the entity type registers three callbacks in order: create a
        ''' new entity, react after creation, and decide whether saving with errors is allowed.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __TarifChildSetItemEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).Entry = _
            New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChildSetItem, TarifChildSetItem.DetailsClass).Entry(AddressOf __TarifChildSetItem_CreateNew, AddressOf __TarifChildSetItem_Created, AddressOf __TarifChildSetItem_AllowSaveWithErrors)

        ''' <summary>
        ''' Per-instance data slot for Id. It is private, but PropertySetProperties is nested inside
        ''' this class, so its _Id_Stub may still pass the field to framework callbacks.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer).Data

        ''' <summary>
        ''' Per-instance data for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte()).Data

        ''' <summary>
        ''' Per-instance data for Erfassungscode, reached only through _Erfassungscode_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Tarifcode, reached only through _Tarifcode_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Leistung_D, reached only through _Leistung_D_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Leistung_F, reached only through _Leistung_F_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Leistung_I, reached only through _Leistung_I_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Leistung_E, reached only through _Leistung_E_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Per-instance data for Typ, reached only through _Typ_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Typ As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data

        ''' <summary>
        ''' Reference-property data, unlike the storage fields above. The TarifID get, set and
        ''' refresh callbacks all pass this same field to the base methods along with the TarifID
        ''' Entry.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifID As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem).Data

        ''' <summary>
        ''' Shared constructor, run once before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()
            ' Reading PropertySetProperties.Id forces that class's shared field initializers to
            ' run. As a result, every property Entry exists by the time DetailsClass is in use,
            ' even though the With block is empty.
            With PropertySetProperties.Id

            End With

        End Sub

#Region "Entity Details"

        ''' <summary>
        ''' Factory callback given to the entity Entry. It builds the entity through the set-taking
        ''' constructor, so Initialize applies the defaults to each item the framework creates.
        ''' </summary>
        Private Shared Function __TarifChildSetItem_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of TarifChildSetItem)) As TarifChildSetItem
            ' The new entity is tied to the set es it was requested for. A caller passing Nothing
            ' gets the same result as the parameterless constructor.
            Return New TarifChildSetItem(es)
        End Function

        ''' <summary>
        ''' After-creation hook. It performs no extra setup, so a new item keeps only the defaults
        ''' applied in its constructor.
        ''' </summary>
        Private Shared Sub __TarifChildSetItem_Created(ByVal e As TarifChildSetItem)
        End Sub

        ''' <summary>
        ''' Answers False for every entity, whatever its content. It is the third callback of the
        ''' entity Entry, the one registered for allowing saves with errors.
        ''' </summary>
        Private Shared Function __TarifChildSetItem_AllowSaveWithErrors(ByVal e As TarifChildSetItem) As Boolean
            Dim result = False

            Return result
        End Function

        ' Entity Details Constructor
        Public Sub New()

        End Sub

#End Region

#Region "Commands"

        ''' <summary>
        ''' Shadows re-exposes the base Commands with its concrete EntityCommandSet type, so callers
        ''' get the specific type without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifChildSetItem, TarifChildSetItem.DetailsClass)
            Get
                ' Returns the base object unchanged. Only the declared type differs from the
                ' inherited member.
                Return MyBase.Commands
            End Get
        End Property

#End Region

#Region "Methods"

        ''' <summary>
        ''' Same pattern as Commands, for the method set. The result comes straight from
        ''' MyBase.Methods.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifChildSetItem, TarifChildSetItem.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

#End Region

#Region "PropertySet Details"

        ''' <summary>
        ''' Typed view of the property set, giving callers the named members of PropertySet below
        ''' instead of the base type.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As TarifChildSetItem.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed accessor class over the framework's property collection. Each member looks up its
        ''' item by the shared Entry from PropertySetProperties and casts it to the matching
        ''' property type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), System.Diagnostics.DebuggerNonUserCodeAttribute(), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of TarifChildSetItem, TarifChildSetItem.DetailsClass)

            Public ReadOnly Property Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer)
                Get
                    ' GetItem finds the property object registered for the Id Entry. TryCast
                    ' returns Nothing instead of throwing if that object is not an
                    ' EntityStorageProperty of Integer.
                    Return TryCast(Me.GetItem(PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte())
                Get
                    ' Same lookup for RowVersion, cast to the Byte() storage property type.
                    Return TryCast(Me.GetItem(PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte()))
                End Get
            End Property

            Public ReadOnly Property Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Same lookup for Erfassungscode; the String type argument must agree with the
                    ' Entry declared in PropertySetProperties.
                    Return TryCast(Me.GetItem(PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Tarifcode. Callers should allow for Nothing, since TryCast yields
                    ' it on a type mismatch.
                    Return TryCast(Me.GetItem(PropertySetProperties.Tarifcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Leistung_D by its Entry, typed as a String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Leistung_F by its Entry, typed as a String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Leistung_F), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Leistung_I by its Entry, typed as a String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Leistung_I), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Leistung_E by its Entry, typed as a String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Leistung_E), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Typ As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String)
                Get
                    ' Lookup for Typ by its Entry, typed as a String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Typ), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Unlike the members above, this returns an EntityReferenceProperty. A TryCast to a
            ''' storage property type would give Nothing for the TarifID item.
            ''' </summary>
            Public ReadOnly Property TarifID As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.TarifID), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Holds one shared Entry per property. A storage Entry binds the property name to six
        ''' callbacks (stub, read-only, validate, get, set, changed). The reference Entry for
        ''' TarifID binds eight.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), System.Diagnostics.DebuggerNonUserCodeAttribute(), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> Friend Class PropertySetProperties

            ''' <summary>
            ''' The string is the property name given to the framework. The callbacks follow the
            ''' fixed order Stub, ComputeIsReadOnly, Validate, GetImplementationValue,
            ''' SetImplementationValue, OnValueChanged.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' RowVersion Entry, typed Byte(). It uses the same six-callback layout as Id.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte()).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Erfassungscode Entry, typed String. The string "Erfassungscode" is the name the
            ''' framework reports for this property.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)

            ''' <summary>
            ''' Tarifcode Entry, typed String, wired to the _Tarifcode_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarifcode As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Tarifcode", AddressOf _Tarifcode_Stub, AddressOf _Tarifcode_ComputeIsReadOnly, AddressOf _Tarifcode_Validate, AddressOf _Tarifcode_GetImplementationValue, AddressOf _Tarifcode_SetImplementationValue, AddressOf _Tarifcode_OnValueChanged)

            ''' <summary>
            ''' Leistung_D Entry, typed String, wired to the _Leistung_D_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)

            ''' <summary>
            ''' Leistung_F Entry, typed String, wired to the _Leistung_F_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Leistung_F", AddressOf _Leistung_F_Stub, AddressOf _Leistung_F_ComputeIsReadOnly, AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)

            ''' <summary>
            ''' Leistung_I Entry, typed String, wired to the _Leistung_I_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Leistung_I", AddressOf _Leistung_I_Stub, AddressOf _Leistung_I_ComputeIsReadOnly, AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)

            ''' <summary>
            ''' Leistung_E Entry, typed String, wired to the _Leistung_E_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Leistung_E", AddressOf _Leistung_E_Stub, AddressOf _Leistung_E_ComputeIsReadOnly, AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)

            ''' <summary>
            ''' Typ Entry, typed String, wired to the _Typ_ callbacks below.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Typ As _
                Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Entry("Typ", AddressOf _Typ_Stub, AddressOf _Typ_ComputeIsReadOnly, AddressOf _Typ_Validate, AddressOf _Typ_GetImplementationValue, AddressOf _Typ_SetImplementationValue, AddressOf _Typ_OnValueChanged)

            ''' <summary>
            ''' Reference Entry. It adds a core-value getter, between Validate and the typed getter,
            ''' and a Refresh callback before OnValueChanged.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifID As _
                Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem).Entry _
                = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem).Entry("TarifID", AddressOf _TarifID_Stub, AddressOf _TarifID_ComputeIsReadOnly, AddressOf _TarifID_Validate, AddressOf _TarifID_GetCoreImplementationValue, AddressOf _TarifID_GetImplementationValue, AddressOf _TarifID_SetImplementationValue, AddressOf _TarifID_Refresh, AddressOf _TarifID_OnValueChanged)

            ''' <summary>
            ''' Gives framework code access to one instance's private data. It calls c with the
            ''' details object, its _Id field and the state object sf, which is passed through
            ''' unchanged.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Integer).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                ' Choosing d._Id here is what binds the Id Entry to the Id slot. Pointing it at
                ' another field would make Id read or write that property's data.
                c(d, d._Id, sf)

            End Sub

            ''' <summary>
            ''' Read-only hook for Id; it returns False for every entity, so this hook never marks
            ''' the key read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' Validation hook for Id. It adds nothing to r, so Id gets no custom checks here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Id from ImplementationEntity, the IImplementation object that carries the
            ''' underlying values.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes the value straight to the implementation object. The framework calls this,
            ''' not user code.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Change hook for Id; it does nothing after the value changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the RowVersion Entry to the _RowVersion field of the given details instance.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, Byte()).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._RowVersion, sf)

            End Sub

            ''' <summary>
            ''' RowVersion is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No validation results are added for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the byte array held by the implementation object.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the given array on the implementation object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' No action when RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Erfassungscode Entry to the _Erfassungscode field.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Erfassungscode, sf)

            End Sub

            ''' <summary>
            ''' Erfassungscode is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Erfassungscode; any string, Nothing included, passes this hook.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Erfassungscode from the implementation object.
            ''' </summary>
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function

            ''' <summary>
            ''' Writes Erfassungscode to the implementation object.
            ''' </summary>
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub

            ''' <summary>
            ''' No action when Erfassungscode changes.
            ''' </summary>
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Tarifcode Entry to the _Tarifcode field.
            ''' </summary>
            Private Shared Sub _Tarifcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Tarifcode, sf)

            End Sub

            ''' <summary>
            ''' Tarifcode is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Tarifcode_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Tarifcode; nothing is added to r.
            ''' </summary>
            Private Shared Sub _Tarifcode_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Tarifcode from the implementation object.
            ''' </summary>
            Private Shared Function _Tarifcode_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Tarifcode
            End Function

            ''' <summary>
            ''' Writes Tarifcode to the implementation object.
            ''' </summary>
            Private Shared Sub _Tarifcode_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Tarifcode = v
            End Sub

            ''' <summary>
            ''' No action when Tarifcode changes.
            ''' </summary>
            Private Shared Sub _Tarifcode_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Leistung_D Entry to the _Leistung_D field.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Leistung_D, sf)

            End Sub

            ''' <summary>
            ''' Leistung_D is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Leistung_D.
            ''' </summary>
            Private Shared Sub _Leistung_D_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Leistung_D from the implementation object.
            ''' </summary>
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function

            ''' <summary>
            ''' Writes Leistung_D to the implementation object.
            ''' </summary>
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_D = v
            End Sub

            ''' <summary>
            ''' No action when Leistung_D changes.
            ''' </summary>
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Leistung_F Entry to the _Leistung_F field.
            ''' </summary>
            Private Shared Sub _Leistung_F_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Leistung_F, sf)

            End Sub

            ''' <summary>
            ''' Leistung_F is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Leistung_F_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Leistung_F.
            ''' </summary>
            Private Shared Sub _Leistung_F_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Leistung_F from the implementation object.
            ''' </summary>
            Private Shared Function _Leistung_F_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_F
            End Function

            ''' <summary>
            ''' Writes Leistung_F to the implementation object.
            ''' </summary>
            Private Shared Sub _Leistung_F_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_F = v
            End Sub

            ''' <summary>
            ''' No action when Leistung_F changes.
            ''' </summary>
            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Leistung_I Entry to the _Leistung_I field.
            ''' </summary>
            Private Shared Sub _Leistung_I_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Leistung_I, sf)

            End Sub

            ''' <summary>
            ''' Leistung_I is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Leistung_I_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Leistung_I.
            ''' </summary>
            Private Shared Sub _Leistung_I_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Leistung_I from the implementation object.
            ''' </summary>
            Private Shared Function _Leistung_I_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_I
            End Function

            ''' <summary>
            ''' Writes Leistung_I to the implementation object.
            ''' </summary>
            Private Shared Sub _Leistung_I_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_I = v
            End Sub

            ''' <summary>
            ''' No action when Leistung_I changes.
            ''' </summary>
            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Leistung_E Entry to the _Leistung_E field.
            ''' </summary>
            Private Shared Sub _Leistung_E_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Leistung_E, sf)

            End Sub

            ''' <summary>
            ''' Leistung_E is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Leistung_E_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Leistung_E.
            ''' </summary>
            Private Shared Sub _Leistung_E_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Leistung_E from the implementation object.
            ''' </summary>
            Private Shared Function _Leistung_E_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_E
            End Function

            ''' <summary>
            ''' Writes Leistung_E to the implementation object.
            ''' </summary>
            Private Shared Sub _Leistung_E_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_E = v
            End Sub

            ''' <summary>
            ''' No action when Leistung_E changes.
            ''' </summary>
            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the Typ Entry to the _Typ field.
            ''' </summary>
            Private Shared Sub _Typ_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, String).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._Typ, sf)

            End Sub

            ''' <summary>
            ''' Typ is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _Typ_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks for Typ.
            ''' </summary>
            Private Shared Sub _Typ_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Typ from the implementation object.
            ''' </summary>
            Private Shared Function _Typ_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As String
                Return d.ImplementationEntity.Typ
            End Function

            ''' <summary>
            ''' Writes Typ to the implementation object.
            ''' </summary>
            Private Shared Sub _Typ_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Typ = v
            End Sub

            ''' <summary>
            ''' No action when Typ changes.
            ''' </summary>
            Private Shared Sub _Typ_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

            ''' <summary>
            ''' Binds the TarifID Entry to the reference data field _TarifID, using the
            ''' reference-property callback type.
            ''' </summary>
            Private Shared Sub _TarifID_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChildSetItem.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChildSetItem, TarifChildSetItem.DetailsClass, TarifSetItem).Data), ByVal d As TarifChildSetItem.DetailsClass, ByVal sf As Object)

                c(d, d._TarifID, sf)

            End Sub

            ''' <summary>
            ''' The link to TarifSetItem is never reported read-only by this hook.
            ''' </summary>
            Private Shared Function _TarifID_ComputeIsReadOnly(ByVal e As TarifChildSetItem) As Boolean
                Dim result = False

                Return result
            End Function

            ''' <summary>
            ''' No checks on the link, so an item with no TarifSetItem passes this hook.
            ''' </summary>
            Private Shared Sub _TarifID_Validate(ByVal e As TarifChildSetItem, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw related object as IEntityImplementation, not the TarifSetItem
            ''' entity. This is the value stored in IImplementation.TarifID.
            ''' </summary>
            Private Shared Function _TarifID_GetCoreImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.TarifID
            End Function

            ''' <summary>
            ''' Produces the TarifSetItem entity for the link.
            ''' </summary>
            Private Shared Function _TarifID_GetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass) As TarifSetItem
                ' Passes the TarifID Entry and this instance's _TarifID data to the base
                ' GetImplementationValue, which returns the related entity typed as TarifSetItem.
                Return d.GetImplementationValue(Of TarifSetItem, TarifSetItem.DetailsClass)(TarifID, d._TarifID)
            End Function

            ''' <summary>
            ''' Setter callback for the link; v is the TarifSetItem being assigned through the
            ''' public TarifID property.
            ''' </summary>
            Private Shared Sub _TarifID_SetImplementationValue(ByVal d As TarifChildSetItem.DetailsClass, ByVal v As TarifSetItem)
                ' The lambda is the only code here that writes IImplementation.TarifID. The base
                ' method supplies both the implementation object i and the value ev to write.
                d.SetImplementationValue(Of TarifSetItem, TarifSetItem.DetailsClass)(TarifID, d._TarifID, Sub(i, ev) i.TarifID = ev, v)
            End Sub

            ''' <summary>
            ''' Refresh callback for the link, used for the navigation property rather than for
            ''' stored values.
            ''' </summary>
            Private Shared Sub _TarifID_Refresh(ByVal d As TarifChildSetItem.DetailsClass)
                ' Delegates to RefreshNavigationProperty with the same Entry and data field that
                ' the getter and setter use, so all three act on one reference slot.
                d.RefreshNavigationProperty(Of TarifSetItem)(TarifID, d._TarifID)
            End Sub

            ''' <summary>
            ''' No action when the link changes.
            ''' </summary>
            Private Shared Sub _TarifID_OnValueChanged(ByVal e As TarifChildSetItem)

            End Sub

        End Class

#End Region

#Region "Implementation Interface"

        ''' <summary>
        ''' Contract for the object that holds the entity's actual values. Every
        ''' Get/SetImplementationValue callback above reads or writes one of these members through
        ''' ImplementationEntity.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Backs the Id Entry's get and set callbacks.
            ''' </summary>
            Property Id As Integer
            ''' <summary>
            ''' Backs RowVersion; the array is stored exactly as handed over by
            ''' _RowVersion_SetImplementationValue.
            ''' </summary>
            Property RowVersion As Byte()
            Property Erfassungscode As String
            Property Tarifcode As String
            Property Leistung_D As String
            Property Leistung_F As String
            Property Leistung_I As String
            Property Leistung_E As String
            Property Typ As String
            ''' <summary>
            ''' Typed as IEntityImplementation rather than TarifSetItem. The reference callbacks
            ''' convert between this raw value and the TarifSetItem entity seen on the public
            ''' property.
            ''' </summary>
            Property TarifID As Microsoft.LightSwitch.Internal.IEntityImplementation

        End Interface

#End Region

    End Class

#End Region

End Class
