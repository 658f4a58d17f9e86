Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' An entity keeps no values in fields of its own. Every property get and set passes EntityDetails
''' the matching shared Entry from PropertySetProperties. That entry's callbacks reach the
''' per-entity data fields in DetailsClass and the IImplementation object behind them. Id,
''' RowVersion and Fenstername are stored values. FreifelderFelder is a set of related
''' FreifelderFelder entities, readable either as a collection or as a query.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class FreifelderGruppe
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)
    
    ''' <summary>
    ''' Chains to the set-taking constructor with Nothing, so an entity built this way starts
    ''' without an entity set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' __FreifelderGruppe_CreateNew uses this constructor with the set the framework supplies.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of FreifelderGruppe))
        MyBase.New(entitySet)
        ' Runs after MyBase.New has received the entity set, so the details are set up for an
        ' entity already tied to its set. Both constructors end here.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Read on each use from the shared Application.Current; the entity does not hold it.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from the entity to its entity set, then to the data service, then to the
            ' workspace that owns them. The result is the workspace this entity belongs to, not a
            ' new one.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The shared Entry for Id selects the property. The value itself is reached through
            ' _Id and _Id_GetImplementationValue in DetailsClass.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).GetValue(Of Integer)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' SetValue goes through the same Entry, whose callbacks decide read-only state,
            ' validation and change notice. For Id those callbacks add no check of their own.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).SetValue(Of Integer)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' The array is both readable and writable here. EditorBrowsable Advanced only hides it from
    ''' default member lists.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).GetValue(Of Byte())(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).SetValue(Of Byte())(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Fenstername() As String
        Get
            ' _Fenstername_Validate adds no results, so this class itself accepts any string,
            ' Nothing included.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).GetValue(Of String)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.Fenstername)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).SetValue(Of String)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.Fenstername, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property FreifelderFelder() As Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.FreifelderFelder)
        Get
            ' The type argument names the element type, FreifelderFelder, while the property hands
            ' back an EntityCollection of that type. FreifelderFelderQuery uses the same
            ' FreifelderFelder entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).GetValue(Of Global.LightSwitchApplication.FreifelderFelder)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.FreifelderFelder)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property FreifelderFelderQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.FreifelderFelder)
        Get
            ' Uses the same entry as FreifelderFelder, but GetQuery returns a queryable, so
            ' callers can filter before reading the related rows.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).GetQuery(Of Global.LightSwitchApplication.FreifelderFelder)(Me, FreifelderGruppe.DetailsClass.PropertySetProperties.FreifelderFelder)
        End Get
    End Property
    
    ''' <summary>
    ''' Holds each entity's property data fields and the shared entries that tell EntityDetails how
    ''' to reach them. EditorBrowsable Never hides the class and its nested types from member lists.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, FreifelderGruppe.DetailsClass.IImplementation, FreifelderGruppe.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of FreifelderGruppe, FreifelderGruppe.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of FreifelderGruppe, FreifelderGruppe.DetailsClass))
        
        Shared Sub New()
            ' These three callbacks are how the framework builds a FreifelderGruppe, finishes it
            ' after creation, and checks whether it may save with errors.
            __FreifelderGruppeEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).Entry(AddressOf __FreifelderGruppe_CreateNew, AddressOf __FreifelderGruppe_Created, AddressOf __FreifelderGruppe_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties makes that class's shared fields
            ' initialize here, inside this shared constructor, before any entity uses them.
            Dim initializeEntry = FreifelderGruppe.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __FreifelderGruppe_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.FreifelderGruppe)) As LightSwitchApplication.FreifelderGruppe
            ' Builds the entity through the set-taking constructor, so it is tied to es from the
            ' start.
            Return New LightSwitchApplication.FreifelderGruppe(es)
        End Function
        
        ''' <summary>
        ''' Empty: no extra setup runs after the framework creates a FreifelderGruppe.
        ''' </summary>
        Private Shared Sub __FreifelderGruppe_Created(ByVal e As LightSwitchApplication.FreifelderGruppe)
        End Sub
        
        Private Shared Function __FreifelderGruppe_AllowSaveWithErrors(ByVal e As LightSwitchApplication.FreifelderGruppe) As System.Boolean
            ' Returns False for every entity, so this class grants no exception for saving with
            ' validation errors.
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' The shared constructor runs before this one. As a result, __FreifelderGruppeEntry and
        ''' the property entries already exist before any details object does.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Commands, Methods and Properties shadow the base members only to give them their
        ''' concrete types. Each returns the base value unchanged.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        Public Shadows ReadOnly Property Properties() As FreifelderGruppe.DetailsClass.PropertySet
            Get
                ' Typed as PropertySet, so callers reach Id, RowVersion, Fenstername and
                ' FreifelderFelder without casting.
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' A typed view over the base property set: each accessor looks up its shared entry and
        ''' casts the item to the matching property type.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of FreifelderGruppe, FreifelderGruppe.DetailsClass)
            
            ''' <summary>
            ''' Holds no state of its own; every accessor reads from the base set.
            ''' </summary>
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing rather than an error when the item is not of this
                    ' storage type.
                    Return TryCast(MyBase.GetItem(FreifelderGruppe.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte())
                Get
                    ' Same lookup and cast as Id, for the Byte() storage property.
                    Return TryCast(MyBase.GetItem(FreifelderGruppe.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Fenstername() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String)
                Get
                    ' Same lookup and cast as Id, for the String storage property.
                    Return TryCast(MyBase.GetItem(FreifelderGruppe.DetailsClass.PropertySetProperties.Fenstername), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' FreifelderFelder is an EntityCollectionProperty, not a storage property, which
            ''' matches its three-callback entry.
            ''' </summary>
            Public ReadOnly Property FreifelderFelder() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder)
                Get
                    Return TryCast(MyBase.GetItem(FreifelderGruppe.DetailsClass.PropertySetProperties.FreifelderFelder), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' One shared Entry per property, each created once when the class initializes. Friend
        ''' access keeps them inside this assembly.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' The name string matches the property name. The six callbacks follow in a fixed
            ''' order: stub, read-only test, validation, implementation get, implementation set,
            ''' change notice.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' Same layout as the Id entry. Only the name, the value type and the callbacks differ.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Same layout again, with String as the value type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Fenstername As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String).Entry("Fenstername", AddressOf _Fenstername_Stub, AddressOf _Fenstername_ComputeIsReadOnly, AddressOf _Fenstername_Validate, AddressOf _Fenstername_GetImplementationValue, AddressOf _Fenstername_SetImplementationValue, AddressOf _Fenstername_OnValueChanged)
            
            ''' <summary>
            ''' A collection entry takes a name and three callbacks only: stub, referenced entities,
            ''' and the implementation's collection. It has no read-only, validation or change
            ''' callbacks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FreifelderFelder As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Entry("FreifelderFelder", AddressOf _FreifelderFelder_Stub, AddressOf _FreifelderFelder_GetReferencedEntities, AddressOf _FreifelderFelder_GetEntityCollection)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Calls c with this entity's details d, its _Id data field, and sf unchanged. This
            ''' lets framework code act on the field that belongs to this property.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of FreifelderGruppe.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer).Data), ByVal d As FreifelderGruppe.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False, so this class never marks Id read-only. The RowVersion and
            ''' Fenstername versions return False as well.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.FreifelderGruppe) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty: this class adds no validation results for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.FreifelderGruppe, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass) As Integer
                ' Reads through ImplementationEntity, whose Id member IImplementation declares.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass, ByVal v As Integer)
                ' Writes the value into ImplementationEntity. The entity's Id setter reaches here
                ' through the Entry.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty: a change to Id triggers nothing in this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.FreifelderGruppe)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of FreifelderGruppe.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte()).Data), ByVal d As FreifelderGruppe.DetailsClass, ByVal sf As Object)
                ' Same stub pattern as Id, using the _RowVersion data field.
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.FreifelderGruppe) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty: this class adds no check on the array, not even for Nothing.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.FreifelderGruppe, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.FreifelderGruppe)
            End Sub
            
            Private Shared Sub _Fenstername_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of FreifelderGruppe.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String).Data), ByVal d As FreifelderGruppe.DetailsClass, ByVal sf As Object)
                ' Same stub pattern as Id, using the _Fenstername data field.
                c(d, d._Fenstername, sf)
            End Sub
            
            Private Shared Function _Fenstername_ComputeIsReadOnly(ByVal e As LightSwitchApplication.FreifelderGruppe) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Fenstername_Validate(ByVal e As LightSwitchApplication.FreifelderGruppe, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Fenstername_GetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass) As String
                Return d.ImplementationEntity.Fenstername
            End Function
            
            Private Shared Sub _Fenstername_SetImplementationValue(ByVal d As FreifelderGruppe.DetailsClass, ByVal v As String)
                ' Like Id and RowVersion, Fenstername is written straight to the implementation
                ' entity, with no trimming or conversion in this method.
                d.ImplementationEntity.Fenstername = v
            End Sub
            
            Private Shared Sub _Fenstername_OnValueChanged(ByVal e As LightSwitchApplication.FreifelderGruppe)
            End Sub
            
            Private Shared Sub _FreifelderFelder_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of FreifelderGruppe.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Data), ByVal d As FreifelderGruppe.DetailsClass, ByVal sf As Object)
                ' Stub for the collection: passes the _FreifelderFelder data field, typed as
                ' EntityCollectionProperty data, to c.
                c(d, d._FreifelderFelder, sf)
            End Sub
            
            Private Shared Function _FreifelderFelder_GetReferencedEntities(ByVal d As FreifelderGruppe.DetailsClass) As System.Collections.Generic.IEnumerable(Of Global.LightSwitchApplication.FreifelderFelder)
                ' Asks the details for the FreifelderFelder entities related through this entry,
                ' using this entity's _FreifelderFelder data.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.FreifelderFelder, Global.LightSwitchApplication.FreifelderFelder.DetailsClass)(FreifelderGruppe.DetailsClass.PropertySetProperties.FreifelderFelder, d._FreifelderFelder)
            End Function
            
            Private Shared Function _FreifelderFelder_GetEntityCollection(ByVal d As FreifelderGruppe.DetailsClass) As System.Collections.IEnumerable
                ' Returns the implementation's collection as a non-generic IEnumerable, the type
                ' IImplementation declares for it.
                Return d.ImplementationEntity.FreifelderFelder
            End Function
        End Class
        
        ''' <summary>
        ''' Assigned once, in the shared constructor. ReadOnly keeps it from changing afterwards.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __FreifelderGruppeEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of FreifelderGruppe, FreifelderGruppe.DetailsClass).Entry
        
        ''' <summary>
        ''' The members ImplementationEntity must provide for the get and set callbacks and the
        ''' collection callback. FreifelderFelder is read-only and non-generic here.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Fenstername() As String
            
            ReadOnly Property FreifelderFelder() As System.Collections.IEnumerable
        End Interface
        
        ''' <summary>
        ''' Each entity gets one data field per property. The stub methods hand these fields to the
        ''' framework.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Fenstername As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _FreifelderFelder As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of FreifelderGruppe, FreifelderGruppe.DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Data
    End Class
End Class
