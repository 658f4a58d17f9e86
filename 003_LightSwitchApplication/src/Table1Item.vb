Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Table1Item is an entity with two storage properties, Id and RowVersion, and no values held in
''' its own fields. Each getter and setter passes the matching shared entry in
''' DetailsClass.PropertySetProperties to the EntityDetails helpers. That entry carries the
''' delegates that reach the IImplementation storage object. The per-instance backing data lives in
''' DetailsClass as _Id and _RowVersion.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Table1Item
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Table1Item, Table1Item.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains to the entity-set constructor with Nothing, so an instance created without a set
        ' still goes through the same Initialize call.
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Table1Item))
        MyBase.New(entitySet)
        ' Runs after MyBase.New so the base object already exists when its details are set up;
        ' both constructors end here.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the shared current application, not anything tied to this entity's own set.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks entity set, data service and workspace in that order, then casts. CType throws
            ' InvalidCastException if the workspace is of another type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The Id entry is the key that ties this property to its stub, read-only check,
            ' validation, storage accessors and change hook declared in PropertySetProperties.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).GetValue(Of Integer)(Me, Table1Item.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).SetValue(Of Integer)(Me, Table1Item.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Marked Advanced so editors may hide it from ordinary member lists; it still reads and writes
    ''' through the RowVersion entry like Id does.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).GetValue(Of Byte())(Me, Table1Item.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).SetValue(Of Byte())(Me, Table1Item.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass, Table1Item.DetailsClass.IImplementation, Table1Item.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Table1Item, Table1Item.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Table1Item, Table1Item.DetailsClass))
        
        Shared Sub New()
            ' Registers the create, created and allow-save-with-errors delegates once per type,
            ' before any DetailsClass member is used.
            __Table1ItemEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).Entry(AddressOf __Table1Item_CreateNew, AddressOf __Table1Item_Created, AddressOf __Table1Item_AllowSaveWithErrors)
            ' Reading the shared Id field runs the shared initializers of PropertySetProperties
            ' here, so both property entries exist by the time DetailsClass is ready.
            Dim initializeEntry = Table1Item.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __Table1Item_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.Table1Item)) As LightSwitchApplication.Table1Item
            ' Factory given to the entry; the new entity is bound to the set it receives.
            Return New LightSwitchApplication.Table1Item(es)
        End Function
        
        ''' <summary>
        ''' Empty, so a new Table1Item gets no default values from this hook.
        ''' </summary>
        Private Shared Sub __Table1Item_Created(ByVal e As LightSwitchApplication.Table1Item)
        End Sub
        
        Private Shared Function __Table1Item_AllowSaveWithErrors(ByVal e As LightSwitchApplication.Table1Item) As System.Boolean
            ' Always false, so this hook never lets a Table1Item with validation errors be saved.
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base members here. Commands, Methods and Properties return the same
        ''' objects, typed for Table1Item, so callers need no cast.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Table1Item, Table1Item.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Table1Item, Table1Item.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        Public Shadows ReadOnly Property Properties() As Table1Item.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Table1Item, Table1Item.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the stored item is not an
                    ' Integer storage property.
                    Return TryCast(MyBase.GetItem(Table1Item.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Table1Item.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte()))
                End Get
            End Property
        End Class
        
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Built once per type with the name "Id" and six delegates. Their order must match the
            ''' Entry constructor, or a getter could be wired where a validator belongs.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Table1Item.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer).Data), ByVal d As Table1Item.DetailsClass, ByVal sf As Object)
                ' Hands the callback the Id backing data with sf. Passing _RowVersion here would
                ' mix the two properties' state.
                c(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Table1Item) As System.Boolean
                ' Always false, so Id is never made read-only by this hook.
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so nothing is added to r and Id never fails validation here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.Table1Item, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As Table1Item.DetailsClass) As Integer
                ' Reads straight from the storage object with no conversion; Integer cannot be
                ' Nothing, so an unset Id reads 0.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Table1Item.DetailsClass, ByVal v As Integer)
                ' The only place a new Id reaches the storage object.
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty, so changing Id triggers no further updates on this record.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.Table1Item)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Table1Item.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte()).Data), ByVal d As Table1Item.DetailsClass, ByVal sf As Object)
                ' Same pattern as _Id_Stub, with the RowVersion backing data.
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Table1Item) As System.Boolean
                ' Always false, so RowVersion is never made read-only by this hook.
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.Table1Item, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Table1Item.DetailsClass) As Byte()
                ' Returns whatever array the storage object holds, which may be Nothing.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Table1Item.DetailsClass, ByVal v As Byte())
                ' The only place a new RowVersion reaches the storage object.
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.Table1Item)
            End Sub
        End Class
        
        ''' <summary>
        ''' Assigned once in the shared constructor and read-only afterwards.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __Table1ItemEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Table1Item, Table1Item.DetailsClass).Entry
        
        ''' <summary>
        ''' Storage contract behind Table1Item; Id is a plain Integer and cannot hold Nothing, while
        ''' RowVersion is an array reference that can.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
        End Interface
        
        ''' <summary>
        ''' Per-instance state for Id, handed to the framework only through _Id_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Per-instance state for RowVersion, handed to the framework only through
        ''' _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Table1Item, Table1Item.DetailsClass, Byte()).Data
    End Class
End Class
