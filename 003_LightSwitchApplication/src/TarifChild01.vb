Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Entity whose public properties hold no values in fields of their own: each get and set goes
''' through the shared EntityDetails helpers, keyed by an Entry object from
''' DetailsClass.PropertySetProperties.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class TarifChild01
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of TarifChild01, TarifChild01.DetailsClass)
    
    ''' <summary>
    ''' Parameterless constructor for callers that have no entity set. It chains to the set-taking
    ''' constructor with Nothing, so the Initialize step runs on both construction paths.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' Both public constructors end here. __TarifChild01_CreateNew below also calls this one when
    ''' an instance is created for a given set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of TarifChild01))
        MyBase.New(entitySet)
        ' Runs only after MyBase.New has returned, because VB requires the base call to come
        ' first. The details object is therefore attached to a fully constructed base entity.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the application-wide current instance, which does not depend on which entity
            ' set this row belongs to.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from the entity to its set, to that set's data service, and on to the data
            ' service's workspace. CType throws InvalidCastException if the workspace is any other
            ' type, and a Nothing anywhere in the chain raises NullReferenceException.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' Passes Me and the Id entry to EntityDetails.GetValue. The entry's
            ' _Id_GetImplementationValue callback is what finally reads ImplementationEntity.Id.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of Integer)(Me, TarifChild01.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' SetValue uses the same entry, which leads to _Id_SetImplementationValue. The entry's
            ' read-only callback always returns False, and its validation callback adds no
            ' results.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of Integer)(Me, TarifChild01.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' EditorBrowsable(Advanced) keeps RowVersion public but hides it from the default IntelliSense
    ''' lists. Reads and writes take the same GetValue/SetValue route as Id, typed as Byte().
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of Byte())(Me, TarifChild01.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of Byte())(Me, TarifChild01.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            ' The String read follows the Erfassungscode entry to
            ' _Erfassungscode_GetImplementationValue. Nothing is trimmed or defaulted on the way,
            ' so Nothing comes back as Nothing.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tarifcode() As String
        Get
            ' Same route as Erfassungscode, but keyed by the Tarifcode entry. Passing the wrong
            ' entry here would silently read another column of the same type.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Tarifcode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Tarifcode, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_D() As String
        Get
            ' Keyed by the Leistung_D entry. The three String properties differ only in which
            ' entry they pass.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of String)(Me, TarifChild01.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Navigation to the related Tarif01 row. The public type is the Tarif01 wrapper, while
    ''' IImplementation stores an IEntityImplementation; the two are converted inside the Tarif01
    ''' reference callbacks, not in this property.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tarif01() As Global.LightSwitchApplication.Tarif01
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).GetValue(Of Global.LightSwitchApplication.Tarif01)(Me, TarifChild01.DetailsClass.PropertySetProperties.Tarif01)
        End Get
        Set
            ' The assignment reaches _Tarif01_SetImplementationValue through the reference entry.
            ' That callback, not this setter, writes into the implementation entity.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).SetValue(Of Global.LightSwitchApplication.Tarif01)(Me, TarifChild01.DetailsClass.PropertySetProperties.Tarif01, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one Data storage field per property and, through its nested classes, the shared Entry
    ''' objects and callbacks. The generic arguments to the EntityDetails base are what give
    ''' ImplementationEntity and Properties their concrete IImplementation and PropertySet types.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass, TarifChild01.DetailsClass.IImplementation, TarifChild01.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifChild01, TarifChild01.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifChild01, TarifChild01.DetailsClass))
        
        ''' <summary>
        ''' The shared constructor runs once for the type, before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()
            ' Registers the three type-level callbacks: the factory that builds an instance in a
            ' given set, a hook called after creation, and the check for saving despite validation
            ' errors.
            __TarifChild01Entry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).Entry(AddressOf __TarifChild01_CreateNew, AddressOf __TarifChild01_Created, AddressOf __TarifChild01_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties forces that class's shared field
            ' initializers to run. As a result, all six property Entry objects exist once
            ' DetailsClass has been initialised.
            Dim initializeEntry = TarifChild01.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __TarifChild01_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.TarifChild01)) As LightSwitchApplication.TarifChild01
            ' The entity is built through the public constructor with set es, so Initialize also
            ' runs for instances the framework creates.
            Return New LightSwitchApplication.TarifChild01(es)
        End Function
        
        ''' <summary>
        ''' The post-creation hook has an empty body, so a new TarifChild01 gets no default values
        ''' from this code.
        ''' </summary>
        Private Shared Sub __TarifChild01_Created(ByVal e As LightSwitchApplication.TarifChild01)
        End Sub
        
        Private Shared Function __TarifChild01_AllowSaveWithErrors(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
            ' Always False, so this type never opts in to being saved while it has validation
            ' errors.
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' Empty instance constructor. The Data fields below start at their default values until
        ''' the framework fills them.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows redeclares the base member with the concrete command-set type. It only returns
        ''' MyBase.Commands and adds no behaviour.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifChild01, TarifChild01.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Like Commands, this re-exposes MyBase.Methods under the entity-specific method-set type.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifChild01, TarifChild01.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        Public Shadows ReadOnly Property Properties() As TarifChild01.DetailsClass.PropertySet
            Get
                ' Gives callers the typed PropertySet, so members such as Properties.Tarif01
                ' resolve without a cast.
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessors for the framework's property objects. Each accessor looks up its item by
        ''' the matching Entry from PropertySetProperties.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of TarifChild01, TarifChild01.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing when the item registered under
                    ' the entry has a different type. The target type must match the Entry's
                    ' generic arguments, here Integer.
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte())
                Get
                    ' The cast target uses Byte(), matching the RowVersion entry. A mismatch would
                    ' make this getter return Nothing rather than fail.
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Tarifcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.Tarifcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Tarif01() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    ' Tarif01 is an EntityReferenceProperty rather than an EntityStorageProperty,
                    ' matching its reference Entry. Casting to the storage type would yield
                    ' Nothing.
                    Return TryCast(MyBase.GetItem(TarifChild01.DetailsClass.PropertySetProperties.Tarif01), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' One shared Entry per property, each binding the property name string to its callbacks.
        ''' These entries are the keys used by GetValue, SetValue and GetItem throughout this file.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry("Tarifcode", AddressOf _Tarifcode_Stub, AddressOf _Tarifcode_ComputeIsReadOnly, AddressOf _Tarifcode_Validate, AddressOf _Tarifcode_GetImplementationValue, AddressOf _Tarifcode_SetImplementationValue, AddressOf _Tarifcode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarif01 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01).Entry("Tarif01", AddressOf _Tarif01_Stub, AddressOf _Tarif01_ComputeIsReadOnly, AddressOf _Tarif01_Validate, AddressOf _Tarif01_GetCoreImplementationValue, AddressOf _Tarif01_GetImplementationValue, AddressOf _Tarif01_SetImplementationValue, AddressOf _Tarif01_Refresh, AddressOf _Tarif01_OnValueChanged)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' The shared entry cannot reach instance fields. It therefore calls back with the
            ''' DetailsClass instance d, that instance's own _Id field, and the caller's state sf,
            ''' unchanged.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                ' Always False, so no state of the entity makes Id read-only through this
                ' callback.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so Id has no custom validation rule.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As Integer
                ' Reads directly from the backing object. ImplementationEntity is already typed as
                ' IImplementation through the base class arguments, so no cast is needed.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As Integer)
                ' Writes v through with no conversion or range check, so any Integer, including
                ' zero or a negative value, reaches the backing object.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' The change hook has an empty body, so nothing reacts when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte()).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                ' Hands the callback this instance's _RowVersion field, following the same pattern
                ' as _Id_Stub.
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As Byte()
                ' Returns the backing object's Byte() value as is; no length or content check is
                ' made here.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
            
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _Erfassungscode storage.
                c(d, d._Erfassungscode, sf)
            End Sub
            
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so this callback rejects neither empty nor Nothing strings.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
            
            Private Shared Sub _Tarifcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _Tarifcode storage.
                c(d, d._Tarifcode, sf)
            End Sub
            
            Private Shared Function _Tarifcode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Tarifcode_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Tarifcode_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As String
                Return d.ImplementationEntity.Tarifcode
            End Function
            
            Private Shared Sub _Tarifcode_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As String)
                ' Assigns the String unchanged. No trimming, length limit or format rule applies
                ' in this code.
                d.ImplementationEntity.Tarifcode = v
            End Sub
            
            Private Shared Sub _Tarifcode_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
            
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _Leistung_D storage.
                c(d, d._Leistung_D, sf)
            End Sub
            
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Leistung_D_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function
            
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As String)
                ' Assigns the String unchanged, like the other String setters in this class.
                d.ImplementationEntity.Leistung_D = v
            End Sub
            
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
            
            Private Shared Sub _Tarif01_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01).Data), ByVal d As TarifChild01.DetailsClass, ByVal sf As Object)
                ' Hands over the reference Data field _Tarif01. The same field is passed to the
                ' get, set and refresh helpers below.
                c(d, d._Tarif01, sf)
            End Sub
            
            Private Shared Function _Tarif01_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Tarif01_Validate(ByVal e As LightSwitchApplication.TarifChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Tarif01_GetCoreImplementationValue(ByVal d As TarifChild01.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the related row's raw implementation object, with no wrapper. This is
                ' the form in which IImplementation.Tarif01 holds it.
                Return d.ImplementationEntity.Tarif01
            End Function
            
            Private Shared Function _Tarif01_GetImplementationValue(ByVal d As TarifChild01.DetailsClass) As Global.LightSwitchApplication.Tarif01
                ' Delegates to DetailsClass.GetImplementationValue with the Tarif01 entry and the
                ' _Tarif01 data. The result is typed as the Tarif01 wrapper, not the raw
                ' implementation.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Tarif01, Global.LightSwitchApplication.Tarif01.DetailsClass)(TarifChild01.DetailsClass.PropertySetProperties.Tarif01, d._Tarif01)
            End Function
            
            Private Shared Sub _Tarif01_SetImplementationValue(ByVal d As TarifChild01.DetailsClass, ByVal v As Global.LightSwitchApplication.Tarif01)
                ' The lambda Sub(i, ev) i.Tarif01 = ev performs the actual store on the
                ' implementation entity. The helper decides what i and ev are and when the lambda
                ' is called.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Tarif01, Global.LightSwitchApplication.Tarif01.DetailsClass)(TarifChild01.DetailsClass.PropertySetProperties.Tarif01, d._Tarif01, Sub(i, ev) i.Tarif01 = ev, v)
            End Sub
            
            Private Shared Sub _Tarif01_Refresh(ByVal d As TarifChild01.DetailsClass)
                ' The only callback that refreshes this reference. It passes the entry and the
                ' _Tarif01 data on to RefreshNavigationProperty.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Tarif01)(TarifChild01.DetailsClass.PropertySetProperties.Tarif01, d._Tarif01)
            End Sub
            
            ''' <summary>
            ''' The change hook has an empty body, so reassigning Tarif01 triggers no extra logic
            ''' here.
            ''' </summary>
            Private Shared Sub _Tarif01_OnValueChanged(ByVal e As LightSwitchApplication.TarifChild01)
            End Sub
        End Class
        
        ''' <summary>
        ''' Written once, in the shared constructor, and not read anywhere else in this file.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __TarifChild01Entry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifChild01, TarifChild01.DetailsClass).Entry
        
        ''' <summary>
        ''' Contract the backing object must fulfil. Every Get/SetImplementationValue callback above
        ''' reads or writes one of these members through d.ImplementationEntity.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Erfassungscode() As String
            
            Property Tarifcode() As String
            
            Property Leistung_D() As String
            
            ''' <summary>
            ''' Holds the reference as the raw IEntityImplementation, not as the Tarif01 wrapper.
            ''' The Tarif01 callbacks bridge the two forms.
            ''' </summary>
            Property Tarif01() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tarifcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifChild01, TarifChild01.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tarif01 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of TarifChild01, TarifChild01.DetailsClass, Global.LightSwitchApplication.Tarif01).Data
    End Class
End Class
