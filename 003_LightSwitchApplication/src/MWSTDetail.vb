' Defines the MWSTDetail entity on the LightSwitch entity framework, with storage properties Id,
' RowVersion, Prozent, Gültig_Ab, Gültig_bis, Code and Bezeichnung, plus a reference to one MWST.
' Each public property on MWSTDetail delegates to EntityDetails.GetValue or SetValue and passes a
' shared Entry descriptor from PropertySetProperties. Each descriptor bundles static callbacks: a
' stub exposing the per-instance Data field, a read-only test, a validator, a getter and setter
' that go to the ImplementationEntity, and a change hook. DetailsClass holds the per-instance Data
' fields and a shared Entry that registers how new entities are created. IImplementation describes
' the backing object those getters and setters read and write.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Internal

<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class MWSTDetail
    Inherits EntityObject(Of MWSTDetail, MWSTDetail.DetailsClass)

    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New()
        ' Chains to the other constructor with Nothing as the entity set, so both construction
        ' paths run the same Initialize step.
        Me.New(Nothing)
    End Sub

    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New(ByVal entitySet As EntitySet(Of MWSTDetail))
        MyBase.New(entitySet)
        ' Runs after MyBase.New has stored the entity set, so the details object is set up before
        ' any property accessor on this instance calls GetValue or SetValue.
        EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).Initialize(Me)
    End Sub

#Region "DataWorkspace"

    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode>
    Private ReadOnly Property Application As Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            ' Returns the shared current application object, typed so that its workspace is this
            ' program's DataWorkspace.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode>
    Private ReadOnly Property DataWorkspace As DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service,
            ' then to the service's workspace. No step is checked for Nothing, so the entity must
            ' belong to an entity set whose service belongs to a workspace.
            Return Me.Details.EntitySet.Details.DataService.Details.DataWorkspace
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The getter and setter hand the shared Id Entry to EntityDetails. That Entry carries the
    ''' callbacks in PropertySetProperties that read and write ImplementationEntity.Id. For example,
    ''' reading x.Id calls GetValue(Of Integer) with that Entry, which has
    ''' _Id_GetImplementationValue available to fetch the stored integer.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Id As Integer
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of Integer)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of Integer)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' A byte array stored like the other storage properties. EditorBrowsable Advanced hides it
    ''' from ordinary IntelliSense lists while it stays public and settable.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), EditorBrowsable(EditorBrowsableState.Advanced)>
    Public Property RowVersion As Byte()
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of Byte())(Me, MWSTDetail.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of Byte())(Me, MWSTDetail.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal storage property. Its Entry has no validation and is never read-only, so any Decimal
    ''' value is passed through to the implementation unchanged.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode>
    Public Property Prozent As Decimal
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of Decimal)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Prozent)
        End Get
        Set(ByVal value As Decimal)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of Decimal)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Prozent, value)
        End Set
    End Property

    ''' <summary>
    ''' Date storage property. Unlike the other storage properties, values written to the
    ''' implementation pass through TruncateDate in _Gültig_Ab_SetImplementationValue first.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode>
    Public Property Gültig_Ab As Date
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of Date)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Gültig_Ab)
        End Get
        Set(ByVal value As Date)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of Date)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Gültig_Ab, value)
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Gültig_Ab. Its setter callback also applies TruncateDate before storing the
    ''' value.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Gültig_bis As Date
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of Date)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Gültig_bis)
        End Get
        Set(ByVal value As Date)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of Date)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Gültig_bis, value)
        End Set
    End Property

    ''' <summary>
    ''' String storage property. Nothing in this class checks it for Nothing, length or format,
    ''' because _Code_Validate adds no results.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Code As String
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of String)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Code)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of String)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Code, value)
        End Set
    End Property

    ''' <summary>
    ''' String storage property handled exactly like Code. Its validator is empty and it is never
    ''' read-only.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Bezeichnung As String
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of String)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of String)(Me, MWSTDetail.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this holds a single MWST, not a collection. It is backed by an
    ''' EntityReferenceProperty, and its Entry routes reads and writes through the navigation
    ''' helpers GetImplementationValue, SetImplementationValue and RefreshNavigationProperty.
    ''' </summary>
    <DebuggerNonUserCode, GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property MWSTDetailCollection As MWST
        Get
            Return EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).GetValue(Of MWST)(Me, MWSTDetail.DetailsClass.PropertySetProperties.MWSTDetailCollection)
        End Get
        Set(ByVal value As MWST)
            EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).SetValue(Of MWST)(Me, MWSTDetail.DetailsClass.PropertySetProperties.MWSTDetailCollection, value)
        End Set
    End Property

    ''' <summary>
    ''' Per-entity details object. Its base is closed over six type arguments: the entity, this
    ''' class, the IImplementation contract, the typed PropertySet, and the command and method sets.
    ''' This lets Commands, Methods and Properties be exposed with concrete types. It owns the Data
    ''' slot for every property.
    ''' </summary>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode, EditorBrowsable(EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass, MWSTDetail.DetailsClass.IImplementation, MWSTDetail.DetailsClass.PropertySet, EntityCommandSet(Of MWSTDetail, MWSTDetail.DetailsClass), EntityMethodSet(Of MWSTDetail, MWSTDetail.DetailsClass))

        ''' <summary>
        ''' Shared registration for the entity type. It is built once in the shared constructor from
        ''' the create, created and allow-save-with-errors callbacks below.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __MWSTDetailEntry As EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).Entry
        ''' <summary>
        ''' Per-instance framework slot for Id. The only code in this class that touches it is
        ''' _Id_Stub, which passes it into a framework callback.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Id As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Data
        ''' <summary>
        ''' Per-instance slot for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _RowVersion As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Per-instance slot for Prozent, reached only through _Prozent_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Prozent As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal).Data
        ''' <summary>
        ''' Per-instance slot for Gültig_Ab, reached only through _Gültig_Ab_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Gültig_Ab As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data
        ''' <summary>
        ''' Per-instance slot for Gültig_bis, reached only through _Gültig_bis_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Gültig_bis As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data
        ''' <summary>
        ''' Per-instance slot for Code, reached only through _Code_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Code As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data
        ''' <summary>
        ''' Per-instance slot for Bezeichnung, reached only through _Bezeichnung_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data
        ''' <summary>
        ''' Reference slot for the MWST link. Unlike the storage slots, it is also passed directly
        ''' to the navigation helpers in the get, set and refresh callbacks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _MWSTDetailCollection As EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST).Data

        Shared Sub New()
            ' Wraps the three shared methods below in delegates. The framework can then create an
            ' MWSTDetail for a given EntitySet, notify after creation, and ask whether saving with
            ' errors is allowed, all without knowing the concrete type.
            __MWSTDetailEntry = New EntityDetails(Of MWSTDetail, MWSTDetail.DetailsClass).Entry(New System.Func(Of EntitySet(Of MWSTDetail), MWSTDetail)(AddressOf __MWSTDetail_CreateNew), New System.Action(Of MWSTDetail)(AddressOf __MWSTDetail_Created), New System.Func(Of MWSTDetail, Boolean)(AddressOf __MWSTDetail_AllowSaveWithErrors))
            ' Reading PropertySetProperties.Id makes VB run that class's shared field
            ' initializers. As a result, every property Entry exists once this shared constructor
            ' has finished, not just the ones touched later.
            Dim initializeEntry As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Entry = MWSTDetail.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory used by the entity Entry. It calls the constructor that takes an EntitySet, so
        ''' the new entity is tied to es and runs Initialize.
        ''' </summary>
        Private Shared Function __MWSTDetail_CreateNew(ByVal es As EntitySet(Of MWSTDetail)) As MWSTDetail
            Return New MWSTDetail(es)
        End Function

        ''' <summary>
        ''' Creation hook with an empty body. Nothing extra happens to an entity after the framework
        ''' creates it through this Entry.
        ''' </summary>
        Private Shared Sub __MWSTDetail_Created(ByVal e As MWSTDetail)
        End Sub

        Private Shared Function __MWSTDetail_AllowSaveWithErrors(ByVal e As MWSTDetail) As Boolean
            ' Returns False for every entity regardless of its state. The framework therefore gets
            ' a uniform "no" whenever it asks whether this entity may be saved with validation
            ' errors.
            Return False
        End Function

        ''' <summary>
        ''' Parameterless constructor with no body. All per-instance state lives in the Data fields,
        ''' which start at their default values.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base Commands only to give it the concrete EntityCommandSet type. It returns
        ''' the same object as MyBase.Commands.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As EntityCommandSet(Of MWSTDetail, MWSTDetail.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base Methods with its concrete EntityMethodSet type, again returning the
        ''' base object itself.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As EntityMethodSet(Of MWSTDetail, MWSTDetail.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base Properties so callers get the typed PropertySet with named accessors.
        ''' The base property is already declared with the PropertySet type argument, so no cast is
        ''' needed.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As MWSTDetail.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed view over the entity's property objects. Each accessor looks up the framework item
        ''' for one Entry with GetItem and casts it to the exact storage or reference property type.
        ''' </summary>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode, EditorBrowsable(EditorBrowsableState.Never)>
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of MWSTDetail, MWSTDetail.DetailsClass)

            ''' <summary>
            ''' Parameterless constructor with no body. The property objects themselves come from
            ''' the base class through GetItem.
            ''' </summary>
            Public Sub New()
            End Sub

            Public ReadOnly Property Id As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the item under this Entry is
                    ' not an Integer storage property. Callers should expect Nothing rather than
                    ' an exception on a type mismatch.
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Same lookup-and-cast pattern for the byte array property.
            ''' </summary>
            Public ReadOnly Property RowVersion As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Returns the Decimal storage property for Prozent, or Nothing if the cast fails.
            ''' </summary>
            Public ReadOnly Property Prozent As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Prozent), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' Returns the Date storage property for Gültig_Ab, or Nothing if the cast fails.
            ''' </summary>
            Public ReadOnly Property Gültig_Ab As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Gültig_Ab), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Returns the Date storage property for Gültig_bis, or Nothing if the cast fails.
            ''' </summary>
            Public ReadOnly Property Gültig_bis As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Gültig_bis), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Returns the String storage property for Code, or Nothing if the cast fails.
            ''' </summary>
            Public ReadOnly Property Code As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Code), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Returns the String storage property for Bezeichnung, or Nothing if the cast fails.
            ''' </summary>
            Public ReadOnly Property Bezeichnung As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.Bezeichnung), EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The only accessor returning an EntityReferenceProperty. Its value type is MWST,
            ''' which matches the single-entity public property.
            ''' </summary>
            Public ReadOnly Property MWSTDetailCollection As EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST)
                Get
                    Return TryCast(MyBase.GetItem(MWSTDetail.DetailsClass.PropertySetProperties.MWSTDetailCollection), EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Friend holder for the shared Entry descriptors and the static callbacks they wrap.
        ''' Because it is nested inside DetailsClass, its methods can read that class's private Data
        ''' fields such as d._Id.
        ''' </summary>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Arguments in order: the property name string, the stub, the read-only test, the
            ''' validator, the implementation getter and setter, and the change hook. Every storage
            ''' Entry below repeats this order with its own type and callbacks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Entry("Id", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Data)(AddressOf _Id_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Id_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Id_Validate), New System.Func(Of MWSTDetail.DetailsClass, Integer)(AddressOf _Id_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, Integer)(AddressOf _Id_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Id_OnValueChanged))
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _RowVersion_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _RowVersion_Validate), New System.Func(Of MWSTDetail.DetailsClass, Byte())(AddressOf _RowVersion_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, Byte())(AddressOf _RowVersion_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _RowVersion_OnValueChanged))
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Prozent As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal).Entry("Prozent", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal).Data)(AddressOf _Prozent_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Prozent_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Prozent_Validate), New System.Func(Of MWSTDetail.DetailsClass, Decimal)(AddressOf _Prozent_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, Decimal)(AddressOf _Prozent_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Prozent_OnValueChanged))
            ''' <summary>
            ''' Same shape as the Id Entry. Its setter callback is one of the two that apply
            ''' TruncateDate before writing.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Gültig_Ab As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Entry("Gültig_Ab", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data)(AddressOf _Gültig_Ab_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Gültig_Ab_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Gültig_Ab_Validate), New System.Func(Of MWSTDetail.DetailsClass, Date)(AddressOf _Gültig_Ab_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, Date)(AddressOf _Gültig_Ab_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Gültig_Ab_OnValueChanged))
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Gültig_bis As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Entry("Gültig_bis", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data)(AddressOf _Gültig_bis_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Gültig_bis_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Gültig_bis_Validate), New System.Func(Of MWSTDetail.DetailsClass, Date)(AddressOf _Gültig_bis_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, Date)(AddressOf _Gültig_bis_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Gültig_bis_OnValueChanged))
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Code As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Entry("Code", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data)(AddressOf _Code_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Code_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Code_Validate), New System.Func(Of MWSTDetail.DetailsClass, String)(AddressOf _Code_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, String)(AddressOf _Code_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Code_OnValueChanged))
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung As EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Entry = New EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Entry("Bezeichnung", New DetailsStub(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _Bezeichnung_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _Bezeichnung_Validate), New System.Func(Of MWSTDetail.DetailsClass, String)(AddressOf _Bezeichnung_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, String)(AddressOf _Bezeichnung_SetImplementationValue), New System.Action(Of MWSTDetail)(AddressOf _Bezeichnung_OnValueChanged))
            ''' <summary>
            ''' A reference Entry takes more delegates than a storage Entry. After the validator
            ''' come a core getter returning the raw IEntityImplementation, a typed MWST getter, a
            ''' setter, a refresh callback and the change hook.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWSTDetailCollection As EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST).Entry = New EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST).Entry("MWSTDetailCollection", New DetailsStub(Of MWSTDetail.DetailsClass, EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST).Data)(AddressOf _MWSTDetailCollection_Stub), New System.Func(Of MWSTDetail, Boolean)(AddressOf _MWSTDetailCollection_ComputeIsReadOnly), New System.Action(Of MWSTDetail, EntityValidationResultsBuilder)(AddressOf _MWSTDetailCollection_Validate), New System.Func(Of MWSTDetail.DetailsClass, IEntityImplementation)(AddressOf _MWSTDetailCollection_GetCoreImplementationValue), New System.Func(Of MWSTDetail.DetailsClass, MWST)(AddressOf _MWSTDetailCollection_GetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass, MWST)(AddressOf _MWSTDetailCollection_SetImplementationValue), New System.Action(Of MWSTDetail.DetailsClass)(AddressOf _MWSTDetailCollection_Refresh), New System.Action(Of MWSTDetail)(AddressOf _MWSTDetailCollection_OnValueChanged))

            ''' <summary>
            ''' Parameterless constructor with no body. The class is used only for its shared
            ''' members.
            ''' </summary>
            <DebuggerNonUserCode>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Passes this instance's private _Id slot and the caller's sf object into the
            ''' framework callback c. This lets shared framework code act on a field it cannot name
            ''' directly.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Integer).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Id is never reported read-only, whatever the entity's
            ''' state.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. It adds nothing to r, so Id never produces property-level
            ''' validation results here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the value from ImplementationEntity rather than from the _Id slot. The backing
            ''' object is the source of truth for stored values.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            Private Shared Sub _Id_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As Integer)
                ' Writes straight to the backing object with no conversion or range check.
                d.ImplementationEntity.Id = v
            End Sub

            Private Shared Sub _Id_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _RowVersion slot to the framework callback, like the other stubs.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Byte()).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so RowVersion is never reported read-only.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator, so RowVersion produces no validation results.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the backing object's array as is. This getter does no copying.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Assigns the array reference v directly to the backing object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _Prozent slot to the framework callback.
            ''' </summary>
            Private Shared Sub _Prozent_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Decimal).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Prozent, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Prozent is never reported read-only.
            ''' </summary>
            Private Shared Function _Prozent_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. No bounds are enforced on Prozent, so negative or very large
            ''' decimals are accepted here.
            ''' </summary>
            Private Shared Sub _Prozent_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Prozent from the backing object.
            ''' </summary>
            Private Shared Function _Prozent_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As Decimal
                Return d.ImplementationEntity.Prozent
            End Function

            Private Shared Sub _Prozent_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As Decimal)
                ' Stores the Decimal unchanged, with no rounding or scaling.
                d.ImplementationEntity.Prozent = v
            End Sub

            Private Shared Sub _Prozent_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _Gültig_Ab slot to the framework callback.
            ''' </summary>
            Private Shared Sub _Gültig_Ab_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Gültig_Ab, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Gültig_Ab is never reported read-only.
            ''' </summary>
            Private Shared Function _Gültig_Ab_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. Nothing here compares Gültig_Ab with Gültig_bis, so their order is
            ''' not enforced by this class.
            ''' </summary>
            Private Shared Sub _Gültig_Ab_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns whatever Date the backing object holds. Any truncation has already happened
            ''' on write.
            ''' </summary>
            Private Shared Function _Gültig_Ab_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As Date
                Return d.ImplementationEntity.Gültig_Ab
            End Function

            Private Shared Sub _Gültig_Ab_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As Date)
                ' Passes v through BusinessDetails.TruncateDate before storing. The backing object
                ' therefore holds the truncated Date, not necessarily the exact value assigned.
                d.ImplementationEntity.Gültig_Ab = BusinessDetails(Of MWSTDetail, MWSTDetail.DetailsClass).TruncateDate(v)
            End Sub

            Private Shared Sub _Gültig_Ab_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _Gültig_bis slot to the framework callback.
            ''' </summary>
            Private Shared Sub _Gültig_bis_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, Date).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Gültig_bis, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Gültig_bis is never reported read-only.
            ''' </summary>
            Private Shared Function _Gültig_bis_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. A Gültig_bis earlier than Gültig_Ab is not rejected here.
            ''' </summary>
            Private Shared Sub _Gültig_bis_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the stored, already truncated Date from the backing object.
            ''' </summary>
            Private Shared Function _Gültig_bis_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As Date
                Return d.ImplementationEntity.Gültig_bis
            End Function

            Private Shared Sub _Gültig_bis_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As Date)
                ' Applies the same TruncateDate step as Gültig_Ab, so both dates are stored in the
                ' same form.
                d.ImplementationEntity.Gültig_bis = BusinessDetails(Of MWSTDetail, MWSTDetail.DetailsClass).TruncateDate(v)
            End Sub

            Private Shared Sub _Gültig_bis_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _Code slot to the framework callback.
            ''' </summary>
            Private Shared Sub _Code_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Code, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Code is never reported read-only.
            ''' </summary>
            Private Shared Function _Code_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. Nothing in this class checks an empty string or Nothing.
            ''' </summary>
            Private Shared Sub _Code_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Code from the backing object.
            ''' </summary>
            Private Shared Function _Code_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As String
                Return d.ImplementationEntity.Code
            End Function

            Private Shared Sub _Code_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As String)
                ' Assigns the string directly, including Nothing.
                d.ImplementationEntity.Code = v
            End Sub

            Private Shared Sub _Code_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _Bezeichnung slot to the framework callback.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityStorageProperty(Of MWSTDetail, MWSTDetail.DetailsClass, String).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Bezeichnung, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so Bezeichnung is never reported read-only.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator, so Bezeichnung produces no validation results.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Bezeichnung from the backing object.
            ''' </summary>
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function

            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As String)
                ' Assigns the string directly, including Nothing.
                d.ImplementationEntity.Bezeichnung = v
            End Sub

            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

            ''' <summary>
            ''' Exposes the _MWSTDetailCollection reference slot to the framework callback.
            ''' </summary>
            Private Shared Sub _MWSTDetailCollection_Stub(ByVal c As DetailsCallback(Of MWSTDetail.DetailsClass, EntityReferenceProperty(Of MWSTDetail, MWSTDetail.DetailsClass, MWST).Data), ByVal d As MWSTDetail.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWSTDetailCollection, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so the MWST reference is never reported read-only.
            ''' </summary>
            Private Shared Function _MWSTDetailCollection_ComputeIsReadOnly(ByVal e As MWSTDetail) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator. No rule here requires the reference to be set.
            ''' </summary>
            Private Shared Sub _MWSTDetailCollection_Validate(ByVal e As MWSTDetail, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw, untyped implementation object that the backing entity links to.
            ''' This is the core value, as opposed to the typed MWST produced by the next function.
            ''' </summary>
            Private Shared Function _MWSTDetailCollection_GetCoreImplementationValue(ByVal d As MWSTDetail.DetailsClass) As IEntityImplementation
                Return d.ImplementationEntity.MWSTDetailCollection
            End Function

            Private Shared Function _MWSTDetailCollection_GetImplementationValue(ByVal d As MWSTDetail.DetailsClass) As MWST
                ' Turns the stored link into a typed MWST through the base helper. The helper is
                ' given this Entry and the instance's reference slot, and uses MWST.DetailsClass
                ' as the target details type.
                Return d.GetImplementationValue(Of MWST, MWST.DetailsClass)(MWSTDetailCollection, d._MWSTDetailCollection)
            End Function

            Private Shared Sub _MWSTDetailCollection_SetImplementationValue(ByVal d As MWSTDetail.DetailsClass, ByVal v As MWST)
                ' Delegates to the base helper, supplying a lambda that writes an
                ' IEntityImplementation into the backing object's MWSTDetailCollection. The typed
                ' MWST v is converted into that form inside the helper, not here.
                d.SetImplementationValue(Of MWST, MWST.DetailsClass)(MWSTDetailCollection, d._MWSTDetailCollection, New System.Action(Of MWSTDetail.DetailsClass.IImplementation, IEntityImplementation)(Sub(i, ev) i.MWSTDetailCollection = ev), v)
            End Sub

            Private Shared Sub _MWSTDetailCollection_Refresh(ByVal d As MWSTDetail.DetailsClass)
                ' Asks the base to refresh the navigation value held in the reference slot for
                ' this Entry. This callback does not change the backing object itself.
                d.RefreshNavigationProperty(Of MWST)(MWSTDetailCollection, d._MWSTDetailCollection)
            End Sub

            ''' <summary>
            ''' Change hook with an empty body. Reassigning the MWST reference triggers no extra
            ''' work in this class.
            ''' </summary>
            Private Shared Sub _MWSTDetailCollection_OnValueChanged(ByVal e As MWSTDetail)
            End Sub

        End Class

        ''' <summary>
        ''' Contract for the backing object behind ImplementationEntity. The getter and setter
        ''' callbacks above read and write exactly these members. The reference is typed
        ''' IEntityImplementation, not MWST, which is why the navigation helpers perform the
        ''' conversion.
        ''' </summary>
        Public Interface IImplementation
            Inherits IEntityImplementation

            Property Id As Integer
            Property RowVersion As Byte()
            Property Prozent As Decimal
            Property Gültig_Ab As Date
            Property Gültig_bis As Date
            Property Code As String
            Property Bezeichnung As String
            Property MWSTDetailCollection As IEntityImplementation

        End Interface

    End Class

End Class
