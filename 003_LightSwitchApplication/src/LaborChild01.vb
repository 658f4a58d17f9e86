Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' LaborChild01 is a LightSwitch entity whose public properties hold no values of their own: each
''' getter and setter passes a shared descriptor from PropertySetProperties to
''' EntityDetails.GetValue or SetValue. The framework uses each descriptor's callbacks to reach the
''' per-instance Data fields in DetailsClass and to move values to and from the IImplementation
''' object. The shared constructor of DetailsClass registers the entity-level callbacks and forces
''' the property descriptors to be created first. Each instance constructor runs
''' EntityDetails.Initialize, so the details object exists before any property accessor uses it.
''' Five properties are scalar storage properties, and Labor01 is a reference property with its own
''' extra callbacks.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class LaborChild01
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of LaborChild01, LaborChild01.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' The parameterless form passes Nothing as the entity set to the other constructor, so
        ' both construction paths run the same Initialize step.
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of LaborChild01))
        ' The base constructor runs first, as VB requires, so the entity is tied to its set before
        ' its details are built.
        MyBase.New(entitySet)
        ' Sets up the DetailsClass instance that holds this entity's Data fields; every property
        ' accessor below goes through it, so this step must finish before any property is read or
        ' written.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Reads the running application through the shared Current property each time instead of
    ''' keeping a stored reference.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service
            ' and workspace. CType throws InvalidCastException if the workspace there is not this
            ' application's DataWorkspace type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' The value is held by the framework, keyed by the Id descriptor, not in a field of this
    ''' class. The getter and setter only forward to EntityDetails.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of Integer)(Me, LaborChild01.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of Integer)(Me, LaborChild01.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this member from default IntelliSense lists. Reads and writes
    ''' still use the same GetValue and SetValue path as the other properties, keyed by the
    ''' RowVersion descriptor.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of Byte())(Me, LaborChild01.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of Byte())(Me, LaborChild01.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Same forwarding pattern as Id, typed as String and keyed by the Erfassungscode descriptor.
    ''' Nothing and empty strings are passed through unchanged by this accessor.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property keyed by the Laborcode descriptor; any checks on the value would come from
    ''' the callbacks in PropertySetProperties, and those shown add none.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Laborcode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Laborcode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Laborcode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property keyed by the Leistung_D descriptor, following the same pattern as Laborcode.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_D() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of String)(Me, LaborChild01.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property
    
    ''' <summary>
    ''' This is a reference to another entity, not a stored scalar. Its descriptor is an
    ''' EntityReferenceProperty entry built with extra callbacks for the raw implementation value
    ''' and for refresh, so the framework can handle it as navigation rather than plain storage.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Labor01() As Global.LightSwitchApplication.Labor01
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor01)(Me, LaborChild01.DetailsClass.PropertySetProperties.Labor01)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).SetValue(Of Global.LightSwitchApplication.Labor01)(Me, LaborChild01.DetailsClass.PropertySetProperties.Labor01, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the per-instance Data fields and supplies typed views of commands, methods and
    ''' properties. The generic arguments of its base tie together the entity, this class, the
    ''' implementation interface, the property set and the command and method sets.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass, LaborChild01.DetailsClass.IImplementation, LaborChild01.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LaborChild01, LaborChild01.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LaborChild01, LaborChild01.DetailsClass))
        
        ''' <summary>
        ''' Shared constructor: runs once, before the first use of DetailsClass, and is the only
        ''' place __LaborChild01Entry can be assigned because that field is ReadOnly.
        ''' </summary>
        Shared Sub New()
            ' Registers three entity-level callbacks: a factory for new instances, a hook run
            ' after creation, and the rule for saving with errors.
            __LaborChild01Entry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).Entry(AddressOf __LaborChild01_CreateNew, AddressOf __LaborChild01_Created, AddressOf __LaborChild01_AllowSaveWithErrors)
            ' The value is discarded. Reading a shared field makes PropertySetProperties run its
            ' shared field initializers now, so all six property descriptors exist before any
            ' entity uses them.
            Dim initializeEntry = LaborChild01.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Factory the framework can call to build an entity bound to a given set. It goes through
        ''' the set-taking constructor, so Initialize runs for every entity made this way.
        ''' </summary>
        Private Shared Function __LaborChild01_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.LaborChild01)) As LightSwitchApplication.LaborChild01
            Return New LightSwitchApplication.LaborChild01(es)
        End Function
        
        ''' <summary>
        ''' Left empty, so a newly created entity gets no extra defaults or setup beyond what the
        ''' framework does.
        ''' </summary>
        Private Shared Sub __LaborChild01_Created(ByVal e As LightSwitchApplication.LaborChild01)
        End Sub
        
        ''' <summary>
        ''' Always returns False, so this hook never allows an entity with validation errors to be
        ''' saved.
        ''' </summary>
        Private Shared Function __LaborChild01_AllowSaveWithErrors(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member of the same name and returns the same object with its
        ''' concrete generic type. Callers can then use it without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LaborChild01, LaborChild01.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Same typed re-exposure as Commands, for the entity's method set.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LaborChild01, LaborChild01.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the base property set typed as PropertySet, which gives callers the per-property
        ''' accessors defined below.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As LaborChild01.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed lookup of this instance's property objects. Each accessor fetches an item by its
        ''' shared descriptor from PropertySetProperties.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of LaborChild01, LaborChild01.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing if the stored item is not an
                    ' EntityStorageProperty of Integer, so callers must handle a Nothing result.
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Laborcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.Laborcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike the five storage accessors above it, this one casts to
            ''' EntityReferenceProperty, matching the kind of descriptor registered for Labor01.
            ''' </summary>
            Public ReadOnly Property Labor01() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01)
                Get
                    Return TryCast(MyBase.GetItem(LaborChild01.DetailsClass.PropertySetProperties.Labor01), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' One shared descriptor per property, each pairing the property name string with its
        ''' callbacks. The entity's accessors and PropertySet use these same objects as lookup keys,
        ''' so each must be created exactly once.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Callbacks in constructor order: stub to reach the Data field, read-only check,
            ''' validation, read from the implementation, write to the implementation, and change
            ''' notification. The name string must match the property name for the framework to link
            ''' them.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' Same six-callback layout as Id, typed as a Byte array.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Laborcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry("Laborcode", AddressOf _Laborcode_Stub, AddressOf _Laborcode_ComputeIsReadOnly, AddressOf _Laborcode_Validate, AddressOf _Laborcode_GetImplementationValue, AddressOf _Laborcode_SetImplementationValue, AddressOf _Laborcode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)
            
            ''' <summary>
            ''' The reference descriptor takes eight callbacks. A core-value getter comes before the
            ''' typed getter, and a refresh callback comes between the setter and the change hook.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor01 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01).Entry("Labor01", AddressOf _Labor01_Stub, AddressOf _Labor01_ComputeIsReadOnly, AddressOf _Labor01_Validate, AddressOf _Labor01_GetCoreImplementationValue, AddressOf _Labor01_GetImplementationValue, AddressOf _Labor01_SetImplementationValue, AddressOf _Labor01_Refresh, AddressOf _Labor01_OnValueChanged)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Passes this instance's _Id Data field and the opaque state sf to the framework
            ''' callback. Shared code can then work on a per-instance field without knowing its
            ''' name.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Always False, so this hook never marks Id as read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so Id gets no validation rules here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads the value straight from the implementation object behind the details.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes v straight to the implementation object; any change tracking is left to the
            ''' framework code that calls this.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty hook: a change to Id triggers no further work here.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
            
            ''' <summary>
            ''' Same stub pattern as Id, passing the _RowVersion Data field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte()).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Always False, like the other read-only hooks in this class.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the array reference held by the implementation object.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Stores v on the implementation object, with no length or Nothing check here.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
            
            ''' <summary>
            ''' Passes the _Erfassungscode Data field to the framework callback, following the same
            ''' pattern as the other stubs.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub
            
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation is added, so any string, Nothing included, passes this hook.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Erfassungscode from the implementation object.
            ''' </summary>
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As String)
                ' Writes Erfassungscode to the implementation object unchanged.
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
            
            ''' <summary>
            ''' Passes the _Laborcode Data field to the framework callback.
            ''' </summary>
            Private Shared Sub _Laborcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Laborcode, sf)
            End Sub
            
            Private Shared Function _Laborcode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No rules are added for Laborcode.
            ''' </summary>
            Private Shared Sub _Laborcode_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Laborcode_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As String
                ' Reads Laborcode from the implementation object.
                Return d.ImplementationEntity.Laborcode
            End Function
            
            Private Shared Sub _Laborcode_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As String)
                ' Writes Laborcode to the implementation object unchanged.
                d.ImplementationEntity.Laborcode = v
            End Sub
            
            Private Shared Sub _Laborcode_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
            
            ''' <summary>
            ''' Passes the _Leistung_D Data field to the framework callback.
            ''' </summary>
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_D, sf)
            End Sub
            
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No rules are added for Leistung_D.
            ''' </summary>
            Private Shared Sub _Leistung_D_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As String
                ' Reads Leistung_D from the implementation object.
                Return d.ImplementationEntity.Leistung_D
            End Function
            
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As String)
                ' Writes Leistung_D to the implementation object unchanged.
                d.ImplementationEntity.Leistung_D = v
            End Sub
            
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
            
            ''' <summary>
            ''' Passes the _Labor01 reference Data field, not a storage Data field, to the framework
            ''' callback.
            ''' </summary>
            Private Shared Sub _Labor01_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LaborChild01.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01).Data), ByVal d As LaborChild01.DetailsClass, ByVal sf As Object)
                c(d, d._Labor01, sf)
            End Sub
            
            Private Shared Function _Labor01_ComputeIsReadOnly(ByVal e As LightSwitchApplication.LaborChild01) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No rules are added, so setting Labor01 to Nothing is not rejected by this hook.
            ''' </summary>
            Private Shared Sub _Labor01_Validate(ByVal e As LightSwitchApplication.LaborChild01, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the raw implementation of the related object as IEntityImplementation, which
            ''' is the type the interface declares for Labor01. The typed entity is produced
            ''' separately by the next callback.
            ''' </summary>
            Private Shared Function _Labor01_GetCoreImplementationValue(ByVal d As LaborChild01.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Labor01
            End Function
            
            Private Shared Function _Labor01_GetImplementationValue(ByVal d As LaborChild01.DetailsClass) As Global.LightSwitchApplication.Labor01
                ' Delegates to the details base, giving it the descriptor, the _Labor01 Data field
                ' and the target types. The base then returns a Labor01 entity rather than the raw
                ' implementation.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Labor01, Global.LightSwitchApplication.Labor01.DetailsClass)(LaborChild01.DetailsClass.PropertySetProperties.Labor01, d._Labor01)
            End Function
            
            Private Shared Sub _Labor01_SetImplementationValue(ByVal d As LaborChild01.DetailsClass, ByVal v As Global.LightSwitchApplication.Labor01)
                ' The lambda lets the base assign the implementation-side value itself, so this
                ' callback needs no knowledge of how ev is derived from v.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Labor01, Global.LightSwitchApplication.Labor01.DetailsClass)(LaborChild01.DetailsClass.PropertySetProperties.Labor01, d._Labor01, Sub(i, ev) i.Labor01 = ev, v)
            End Sub
            
            Private Shared Sub _Labor01_Refresh(ByVal d As LaborChild01.DetailsClass)
                ' Asks the details base to reload the navigation value for Labor01 using the same
                ' descriptor and Data field as the getter and setter.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Labor01)(LaborChild01.DetailsClass.PropertySetProperties.Labor01, d._Labor01)
            End Sub
            
            ''' <summary>
            ''' Empty hook: changing Labor01 triggers no extra work here.
            ''' </summary>
            Private Shared Sub _Labor01_OnValueChanged(ByVal e As LightSwitchApplication.LaborChild01)
            End Sub
        End Class
        
        ''' <summary>
        ''' Holds the entity-level callbacks registered in the shared constructor.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __LaborChild01Entry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LaborChild01, LaborChild01.DetailsClass).Entry
        
        ''' <summary>
        ''' Contract for the backing object that the Get and SetImplementationValue callbacks read
        ''' and write. Each property of the entity has a matching member here.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Erfassungscode() As String
            
            Property Laborcode() As String
            
            Property Leistung_D() As String
            
            ''' <summary>
            ''' Typed as IEntityImplementation rather than Labor01. Callers must convert it, as
            ''' _Labor01_GetImplementationValue does through the details base.
            ''' </summary>
            Property Labor01() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        ''' <summary>
        ''' Per-instance state for Id, reached only through _Id_Stub and the details-base calls that
        ''' receive it.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Laborcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LaborChild01, LaborChild01.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance state for the Labor01 reference, shared by its stub, typed getter, setter
        ''' and refresh callbacks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Labor01 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LaborChild01, LaborChild01.DetailsClass, Global.LightSwitchApplication.Labor01).Data
    End Class
End Class
