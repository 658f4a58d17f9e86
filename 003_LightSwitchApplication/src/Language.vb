' Defines the Language data entity, whose Id, RowVersion and Bezeichnung values are stored and
' tracked by the LightSwitch runtime rather than by fields of the entity itself. Each public
' property getter and setter calls the generic EntityDetails GetValue or SetValue helper, keyed by
' a shared Entry from PropertySetProperties. Each entry bundles the property's name with callbacks
' for storage access, read-only state, validation, value transfer to the implementation object and
' change notification. DetailsClass holds the per-instance storage fields and the entity-level
' factory entry, while IImplementation is the contract that the backing implementation object
' fulfils. Construction must run the base constructor before EntityDetails.Initialize, and the
' shared constructor of DetailsClass makes sure the property entries exist before they are used.
Imports System.Windows
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Utilities


''' <summary>
''' Sealed entity type; its DetailsClass type argument ties each Language to the details object that
''' owns its storage slots and metadata.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public NotInheritable Class Language
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Language, Language.DetailsClass)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Delegates with a Nothing entity set so that an entity created without a set still goes
        ' through the same details initialization as the other constructor.
        Me.New(Nothing)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Language))
        ' The base constructor has to run first so that the entity object exists before its
        ' details are built on the next line.
        MyBase.New(entitySet)
        ' The shared generic helper, closed over Language and DetailsClass, sets up the details
        ' object for this instance; the property accessors below depend on it having run.
        Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).Initialize(Me)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property Application As Global.Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            ' Returns the application-wide current instance, typed to this program's
            ' DataWorkspace.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Private Shadows ReadOnly Property DataWorkspace As DataWorkspace
        Get
            ' Follows the chain from this entity's set, to the data service that owns that set, to
            ' its workspace, then casts the workspace to the program's own DataWorkspace type;
            ' Shadows hides the base member of the same name.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace,DataWorkspace)
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Id() As Integer
        Get
            ' The getter and setter both go through the runtime helper keyed by the shared Id
            ' entry, so no field of this class holds the value directly.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).GetValue(Of Integer)(Me, Language.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).SetValue(Of Integer)(Me, Language.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Property [RowVersion]() As Byte()
        Get
            ' Uses the same get/set pattern with a byte array; the Advanced attribute keeps the
            ' property out of default code-completion lists.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).GetValue(Of Byte())(Me, Language.DetailsClass.PropertySetProperties.[RowVersion])
        End Get
        Set
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).SetValue(Of Byte())(Me, Language.DetailsClass.PropertySetProperties.[RowVersion], value)
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Bezeichnung() As String
        Get
            ' Uses the same get/set pattern for a String; the key is the Bezeichnung entry, whose
            ' name string matches this property.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).GetValue(Of String)(Me, Language.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).SetValue(Of String)(Me, Language.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Language, DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Language, DetailsClass))
        
        ''' <summary>
        ''' Binds the factory, the created hook and the save-with-errors callback below into one
        ''' shared entry that describes the entity as a whole.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private Shared ReadOnly __LanguageEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).Entry = New Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Language, Language.DetailsClass).Entry(AddressOf __Language_CreateNew, AddressOf __Language_Created, AddressOf __Language_AllowSaveWithErrors)
        
        Shared Sub New()
            ' Reading one shared field forces the shared initializer of PropertySetProperties to
            ' run, so all three property entries exist once DetailsClass is initialized; the local
            ' variable is otherwise unused.
            Dim initializeEntry = DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __Language_CreateNew(ByVal es As EntitySet(Of Language)) As Language
            ' Factory that the entry invokes to build a new Language bound to the given entity
            ' set, using the constructor that runs details initialization.
            Return New Language(es)
        End Function
        
        ''' <summary>
        ''' Hook that runs after creation; it is empty, so no default values are assigned.
        ''' </summary>
        Private Shared Sub __Language_Created(ByVal e As Language)
        End Sub
        
        Private Shared Function __Language_AllowSaveWithErrors(ByVal e As Language) As Boolean
            ' Always returns False, so an entity that has validation errors is reported as not
            ' allowed to save.
            Dim result = False
            Return result
        End Function
        
        ''' <summary>
        ''' Per-instance storage slot for Id; it is reached only through _Id_Stub, which hands it to
        ''' the runtime callback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Integer).Data
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Byte()).Data
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Bezeichnung As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, String).Data
        
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows re-exposes the base member with the concrete generic type, so callers do not
        ''' need a cast.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Language, DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Language, DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Typed as PropertySet so that callers get the named, strongly typed property accessors
        ''' instead of the base set.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
        Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Language, DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing if the item stored under the Id
                    ' entry is not an Integer storage property.
                    Return TryCast(MyBase.GetItem(Language.DetailsClass.PropertySetProperties.Id),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property [RowVersion]() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Byte())
                Get
                    ' Looks up the item by the RowVersion entry and casts it to the Byte() storage
                    ' property type in the same way.
                    Return TryCast(MyBase.GetItem(Language.DetailsClass.PropertySetProperties.[RowVersion]),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, String)
                Get
                    ' Looks up the item by the Bezeichnung entry and casts it to the String
                    ' storage property type in the same way.
                    Return TryCast(MyBase.GetItem(Language.DetailsClass.PropertySetProperties.Bezeichnung),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, String))
                End Get
            End Property
        End Class
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' The name "Id" identifies the property to the runtime; the delegates supply storage
            ''' access, read-only computation, validation, value transfer to and from the
            ''' implementation object, and change notification.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Integer).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Integer).Entry("Id", New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' Entry built like Id's but closed over Byte(), wiring the _RowVersion_ callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly [RowVersion] As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Byte()).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Entry built like Id's but closed over String, wiring the _Bezeichnung_ callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Bezeichnung As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, String).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Language, Language.DetailsClass, String).Entry("Bezeichnung", New DetailsStub(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub), AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
            End Sub
            
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, Integer).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Passes d's own _Id field to the callback, so one shared entry can reach the
                ' storage of whichever instance the runtime supplies.
                c.Invoke(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Language) As Boolean
                ' Always False, so this callback reports Id as writable for every entity.
                Dim result as Boolean = False
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so Id adds no validation results to the builder.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Language, ByVal r As EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As DetailsClass) As Integer
                ' Reads from ImplementationEntity; this function and the setter below move the
                ' value between the details and the implementation object in each direction.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Integer)
                ' Writes the value through to the implementation object's Id property.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty, so a change to Id triggers no further reaction.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Language)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, Byte()).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Hands this instance's _RowVersion slot to the runtime callback, in the same way
                ' as _Id_Stub.
                c.Invoke(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Always False, so RowVersion is reported as writable.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Language) As Boolean
                Dim result as Boolean = False
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so RowVersion adds no validation results.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As Language, ByVal r As EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As DetailsClass) As Byte()
                ' Returns the implementation object's RowVersion array as it stands.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Byte())
                ' Assigns the array to the implementation object's RowVersion property.
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            ''' <summary>
            ''' Empty, so a change to RowVersion triggers no further reaction.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Language)
            End Sub
            
            Private Shared Sub _Bezeichnung_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Language, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Hands this instance's _Bezeichnung slot to the runtime callback.
                c.Invoke(d, d._Bezeichnung, sf)
            End Sub
            
            ''' <summary>
            ''' Always False, so Bezeichnung is reported as writable.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As Language) As Boolean
                Dim result as Boolean = False
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so Bezeichnung has no custom rules; a Nothing or empty string passes this
            ''' callback.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As Language, ByVal r As EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As DetailsClass) As String
                ' Reads the string from the implementation object.
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                ' Writes the string through to the implementation object.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            ''' <summary>
            ''' Empty, so a change to Bezeichnung triggers no further reaction.
            ''' </summary>
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As Language)
            End Sub
        End Class
        
        ''' <summary>
        ''' Contract the implementation object must meet, with one member per storage entry and
        ''' matching types; adding a property means adding a field, a public property, a PropertySet
        ''' accessor, an entry with its callbacks, and a member here.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property [RowVersion]() As Byte()
            
            Property Bezeichnung() As String
            
        End Interface
    End Class
End Class
