''' <summary>
''' Defines the Parameter entity, which has six stored fields: an integer Id, a byte-array
''' RowVersion and the strings Code, Wert, Bezeichnung and Beschreibung. Each public property holds
''' no field of its own. It forwards to EntityDetails.GetValue or SetValue, keyed by a shared Entry
''' in PropertySetProperties. Each Entry bundles six callbacks, and two of them read and write the
''' matching member of the ImplementationEntity, which must satisfy IImplementation. DetailsClass
''' keeps one Data slot per field for each instance, plus a shared type-level Entry built in its
''' static constructor. A new instance must run Initialize right after the base constructor, before
''' any property is touched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class Parameter
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Parameter, Parameter.DetailsClass)

    ''' <summary>
    ''' Chains to the entity-set constructor with no set. The DirectCast gives Nothing the EntitySet
    ''' type, so the call binds to that overload with a typed argument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        Me.New(DirectCast(Nothing, Microsoft.LightSwitch.Framework.EntitySet(Of Parameter)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Parameter))
        ' The base constructor has to run first, because VB requires MyBase.New as the first
        ' statement and Initialize works on the base-class state it sets up.
        MyBase.New(entitySet)
        ' Sets up the details object for this instance. Every property accessor below goes through
        ' EntityDetails with Me, so it depends on this step having run.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Returns the single shared Application.Current. It does not depend on which entity asks, so
    ''' every Parameter sees the same application.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from this entity's set to its data service and then to that service's
            ' workspace. DirectCast throws InvalidCastException if the workspace is some other
            ' type, so this assumes the entity belongs to a set served by this application's
            ' DataWorkspace.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes go through the framework, keyed by PropertySetProperties.Id. That entry's
    ''' callbacks map the value onto ImplementationEntity.Id, so the integer lives on the backing
    ''' entity, not in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Id() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' EditorBrowsable Advanced hides this member from default IntelliSense lists. The array goes
    ''' through the same GetValue and SetValue path, keyed by the RowVersion entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' _Code_Validate adds nothing to the results builder, so no length, format or required rule is
    ''' enforced on Code at this level. Any string, including Nothing, passes through to
    ''' ImplementationEntity.Code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Code() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.Code)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.Code, value)
        End Set
    End Property

    ''' <summary>
    ''' Wert follows the same pattern as Code. Its read-only callback always returns False, so the
    ''' framework is never told to block a write to it here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Wert() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.Wert)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.Wert, value)
        End Set
    End Property

    ''' <summary>
    ''' Bezeichnung is stored through its own Entry. Its change hook is empty, so a set triggers no
    ''' extra work for dependent values in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Bezeichnung() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' Beschreibung is keyed by the last of the six entries, and its value is stored on
    ''' ImplementationEntity.Beschreibung.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Beschreibung() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).GetValue(Me, Parameter.DetailsClass.PropertySetProperties.Beschreibung)
        End Get
        Set(ByVal value As String)
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).SetValue(Me, Parameter.DetailsClass.PropertySetProperties.Beschreibung, value)
        End Set
    End Property

    ''' <summary>
    ''' Per-entity bookkeeping object. Its generic base is told the interface of the backing entity
    ''' (IImplementation), the typed property set (PropertySet), and the command and method set
    ''' types. That is what lets the Shadows members below return concrete types.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass, Parameter.DetailsClass.IImplementation, Parameter.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Parameter, Parameter.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Parameter, Parameter.DetailsClass))

        ''' <summary>
        ''' Type-level registration, assigned once in the shared constructor and never reassigned,
        ''' because it is ReadOnly. It carries the factory, the created hook and the
        ''' save-with-errors predicate for all Parameter instances.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __ParameterEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).Entry
        ''' <summary>
        ''' Per-instance storage slot for Id. Nothing in this class reads it directly; it only
        ''' reaches the framework through _Id_Stub, which hands it to a callback.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Data
        ''' <summary>
        ''' Per-instance slot for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Slot for Code, handed out only by _Code_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data
        ''' <summary>
        ''' Slot for Wert, handed out only by _Wert_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data
        ''' <summary>
        ''' Slot for Bezeichnung, handed out only by _Bezeichnung_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data
        ''' <summary>
        ''' Slot for Beschreibung, handed out only by _Beschreibung_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Beschreibung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data

        ''' <summary>
        ''' Runs once per AppDomain, before the first use of DetailsClass, and builds the shared
        ''' entry from three private shared methods.
        ''' </summary>
        Shared Sub New()
            ' The three delegates are the factory, the post-create hook and the save predicate.
            ' Because they point at shared methods, no instance is needed to build the entry.
            __ParameterEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Parameter, Parameter.DetailsClass).Entry(New System.Func(Of Microsoft.LightSwitch.Framework.EntitySet(Of Parameter), Parameter)(AddressOf __Parameter_CreateNew), New System.Action(Of Parameter)(AddressOf __Parameter_Created), New System.Func(Of Parameter, Boolean)(AddressOf __Parameter_AllowSaveWithErrors))
            ' The local is never used again. Reading PropertySetProperties.Id forces that class's
            ' shared fields to initialize now, so all six entries exist before any entity asks for
            ' a value.
            Dim initializeEntry As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Entry = Parameter.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory handed to the framework. It creates a Parameter bound to the given set, which
        ''' sends it through the constructor that calls Initialize.
        ''' </summary>
        Private Shared Function __Parameter_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of Parameter)) As Parameter
            Return New Parameter(es)
        End Function

        ''' <summary>
        ''' Post-create hook with an empty body, so a newly created Parameter gets no default values
        ''' from here.
        ''' </summary>
        Private Shared Sub __Parameter_Created(ByVal e As Parameter)
        End Sub

        ''' <summary>
        ''' Returns False for every entity, so the framework is told never to allow saving a
        ''' Parameter that has validation errors.
        ''' </summary>
        Private Shared Function __Parameter_AllowSaveWithErrors(ByVal e As Parameter) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Holds no state of its own; everything it has comes from the base class and the Data
        ''' fields.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows re-exposes the base member with the concrete command-set type, so callers need
        ''' no cast.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Parameter, Parameter.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same re-exposure for the method set.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Parameter, Parameter.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base property set typed as PropertySet, which gives callers the named
        ''' accessors Id through Beschreibung.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Parameter.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed view over the base property collection. Each accessor looks up the framework
        ''' property object by its shared Entry from PropertySetProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Parameter, Parameter.DetailsClass)

            ''' <summary>
            ''' An empty constructor; the base EntityPropertySet supplies the state.
            ''' </summary>
            Public Sub New()
            End Sub

            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing if the stored item is not the
                    ' integer storage property, so callers should expect a possible Nothing.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte())
                Get
                    ' Looks up the RowVersion property object. The byte-array type argument must
                    ' match the one used in its Entry, or TryCast yields Nothing.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()))
                End Get
            End Property

            Public ReadOnly Property Code() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String)
                Get
                    ' Looks up Code by its entry. The String type argument matches the Code Entry
                    ' declaration.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.Code), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Wert() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String)
                Get
                    ' Same lookup for Wert.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.Wert), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String)
                Get
                    ' Same lookup for Bezeichnung.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Beschreibung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String)
                Get
                    ' Same lookup for Beschreibung, the last of the six.
                    Return TryCast(MyBase.GetItem(Parameter.DetailsClass.PropertySetProperties.Beschreibung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Shared registry with one Entry per stored field. Each Entry names the property and binds
        ''' six callbacks: stub, read-only check, validation, get, set and change hook. The name
        ''' string and the callbacks for each field must stay in step with the public property, the
        ''' Data slot and the IImplementation member.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Entry named "Id". Its get and set callbacks map to ImplementationEntity.Id, and its
            ''' stub gives the framework access to the _Id slot of a given DetailsClass.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Entry("Id", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Data)(AddressOf _Id_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _Id_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Id_Validate), New System.Func(Of Parameter.DetailsClass, Integer)(AddressOf _Id_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, Integer)(AddressOf _Id_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _Id_OnValueChanged))
            ''' <summary>
            ''' RowVersion entry, built the same way but with Byte() as the value type throughout.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()).Entry("RowVersion", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _RowVersion_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _RowVersion_Validate), New System.Func(Of Parameter.DetailsClass, Byte())(AddressOf _RowVersion_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, Byte())(AddressOf _RowVersion_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _RowVersion_OnValueChanged))
            ''' <summary>
            ''' Code entry. When the Code property is set, the framework goes through this entry to
            ''' _Code_SetImplementationValue, which stores the value on ImplementationEntity.Code.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry("Code", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data)(AddressOf _Code_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _Code_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Code_Validate), New System.Func(Of Parameter.DetailsClass, String)(AddressOf _Code_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, String)(AddressOf _Code_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _Code_OnValueChanged))
            ''' <summary>
            ''' Wert entry, wired to the _Wert_ callbacks.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Wert As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry("Wert", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data)(AddressOf _Wert_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _Wert_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Wert_Validate), New System.Func(Of Parameter.DetailsClass, String)(AddressOf _Wert_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, String)(AddressOf _Wert_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _Wert_OnValueChanged))
            ''' <summary>
            ''' Bezeichnung entry, wired to the _Bezeichnung_ callbacks.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry("Bezeichnung", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _Bezeichnung_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Bezeichnung_Validate), New System.Func(Of Parameter.DetailsClass, String)(AddressOf _Bezeichnung_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, String)(AddressOf _Bezeichnung_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _Bezeichnung_OnValueChanged))
            ''' <summary>
            ''' Beschreibung entry, wired to the _Beschreibung_ callbacks.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Beschreibung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Entry("Beschreibung", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data)(AddressOf _Beschreibung_Stub), New System.Func(Of Parameter, Boolean)(AddressOf _Beschreibung_ComputeIsReadOnly), New System.Action(Of Parameter, Microsoft.LightSwitch.EntityValidationResultsBuilder)(AddressOf _Beschreibung_Validate), New System.Func(Of Parameter.DetailsClass, String)(AddressOf _Beschreibung_GetImplementationValue), New System.Action(Of Parameter.DetailsClass, String)(AddressOf _Beschreibung_SetImplementationValue), New System.Action(Of Parameter)(AddressOf _Beschreibung_OnValueChanged))

            ''' <summary>
            ''' Holds no state; all its members are shared.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Hands the caller's callback this instance's _Id slot, together with the details
            ''' object and the opaque sf argument. The private field stays reachable only through
            ''' this route.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Integer).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Always False, so Id is editable as far as this class is concerned.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty, so no results are added to r for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' The value comes from the backing implementation entity, not from the _Id slot.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As Parameter.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes straight to the backing entity. Any notification is left to the framework
            ''' around this call, since _Id_OnValueChanged is empty.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Change hook for Id with an empty body.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Parameter)
            End Sub

            ''' <summary>
            ''' Passes this instance's _RowVersion slot to the framework callback.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, Byte()).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Always False, so RowVersion is not marked read-only here.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' No validation rules are added for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the array held by ImplementationEntity.RowVersion.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Parameter.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores v on ImplementationEntity.RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Empty change hook for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Parameter)
            End Sub

            ''' <summary>
            ''' Passes the _Code slot to the callback.
            ''' </summary>
            Private Shared Sub _Code_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Code, sf)
            End Sub

            ''' <summary>
            ''' Always False, so Code can always be edited.
            ''' </summary>
            Private Shared Function _Code_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Empty validator for Code; see the rule noted on the Code property.
            ''' </summary>
            Private Shared Sub _Code_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the string from ImplementationEntity.Code.
            ''' </summary>
            Private Shared Function _Code_GetImplementationValue(ByVal d As Parameter.DetailsClass) As String
                Return d.ImplementationEntity.Code
            End Function

            ''' <summary>
            ''' Writes v unchanged to ImplementationEntity.Code; no trimming or null handling
            ''' happens here.
            ''' </summary>
            Private Shared Sub _Code_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Code = v
            End Sub

            ''' <summary>
            ''' Empty change hook for Code.
            ''' </summary>
            Private Shared Sub _Code_OnValueChanged(ByVal e As Parameter)
            End Sub

            ''' <summary>
            ''' Passes the _Wert slot to the callback.
            ''' </summary>
            Private Shared Sub _Wert_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Wert, sf)
            End Sub

            ''' <summary>
            ''' Always False for Wert.
            ''' </summary>
            Private Shared Function _Wert_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' No validation rules for Wert.
            ''' </summary>
            Private Shared Sub _Wert_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads ImplementationEntity.Wert.
            ''' </summary>
            Private Shared Function _Wert_GetImplementationValue(ByVal d As Parameter.DetailsClass) As String
                Return d.ImplementationEntity.Wert
            End Function

            ''' <summary>
            ''' Writes v unchanged to ImplementationEntity.Wert.
            ''' </summary>
            Private Shared Sub _Wert_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Wert = v
            End Sub

            ''' <summary>
            ''' Empty change hook for Wert.
            ''' </summary>
            Private Shared Sub _Wert_OnValueChanged(ByVal e As Parameter)
            End Sub

            ''' <summary>
            ''' Passes the _Bezeichnung slot to the callback.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Bezeichnung, sf)
            End Sub

            ''' <summary>
            ''' Always False for Bezeichnung.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' No validation rules for Bezeichnung.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads ImplementationEntity.Bezeichnung.
            ''' </summary>
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As Parameter.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function

            ''' <summary>
            ''' Writes v unchanged to ImplementationEntity.Bezeichnung.
            ''' </summary>
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Bezeichnung = v
            End Sub

            ''' <summary>
            ''' Empty change hook for Bezeichnung.
            ''' </summary>
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As Parameter)
            End Sub

            ''' <summary>
            ''' Passes the _Beschreibung slot to the callback.
            ''' </summary>
            Private Shared Sub _Beschreibung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Parameter.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Parameter, Parameter.DetailsClass, String).Data), ByVal d As Parameter.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Beschreibung, sf)
            End Sub

            ''' <summary>
            ''' Always False for Beschreibung.
            ''' </summary>
            Private Shared Function _Beschreibung_ComputeIsReadOnly(ByVal e As Parameter) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' No validation rules for Beschreibung.
            ''' </summary>
            Private Shared Sub _Beschreibung_Validate(ByVal e As Parameter, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads ImplementationEntity.Beschreibung.
            ''' </summary>
            Private Shared Function _Beschreibung_GetImplementationValue(ByVal d As Parameter.DetailsClass) As String
                Return d.ImplementationEntity.Beschreibung
            End Function

            ''' <summary>
            ''' Writes v unchanged to ImplementationEntity.Beschreibung.
            ''' </summary>
            Private Shared Sub _Beschreibung_SetImplementationValue(ByVal d As Parameter.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Beschreibung = v
            End Sub

            ''' <summary>
            ''' Empty change hook for Beschreibung.
            ''' </summary>
            Private Shared Sub _Beschreibung_OnValueChanged(ByVal e As Parameter)
            End Sub

        End Class

        ''' <summary>
        ''' Contract the backing entity must meet, since every Get or SetImplementationValue
        ''' callback reads or writes ImplementationEntity through these members. Adding a field
        ''' means changing this interface, a Data slot, an Entry with its six callbacks, a
        ''' PropertySet accessor and a public property, all together.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Backs the Id property through _Id_GetImplementationValue and
            ''' _Id_SetImplementationValue.
            ''' </summary>
            Property Id() As Integer
            ''' <summary>
            ''' Backs RowVersion. The value type must stay Byte() to match its Entry and callbacks.
            ''' </summary>
            Property RowVersion() As Byte()
            ''' <summary>
            ''' Backs Code.
            ''' </summary>
            Property Code() As String
            ''' <summary>
            ''' Backs Wert.
            ''' </summary>
            Property Wert() As String
            ''' <summary>
            ''' Backs Bezeichnung.
            ''' </summary>
            Property Bezeichnung() As String
            ''' <summary>
            ''' Backs Beschreibung.
            ''' </summary>
            Property Beschreibung() As String

        End Interface

    End Class

End Class
