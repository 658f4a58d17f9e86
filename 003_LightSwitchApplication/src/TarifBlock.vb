Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Entity type whose public properties hold no values of their own. Each getter and setter passes
''' the instance and a shared descriptor from DetailsClass.PropertySetProperties to EntityDetails.
''' The callbacks in those descriptors reach either the per-instance Data slots in DetailsClass or
''' the IImplementation backing object.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class TarifBlock
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of TarifBlock, TarifBlock.DetailsClass)
    
    ''' <summary>
    ''' Passes Nothing as the entity set and chains to the other constructor, so both ways of
    ''' building a TarifBlock run the same Initialize step.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of TarifBlock))
        MyBase.New(entitySet)
        ' Must follow MyBase.New so the base part of the entity is built before the details are
        ' set up for this instance; since New() chains here, every constructor path reaches this
        ' call.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Private shortcut to the running application object, typed with this program's DataWorkspace;
    ''' it reads the shared Current value, not anything stored on the entity.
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
            ' Walks from this entity's details to its entity set, that set's data service and that
            ' service's workspace, then casts with CType; a workspace of another type raises
            ' InvalidCastException rather than yielding Nothing.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' Key value read and written through the Id descriptor; like the other scalar properties it
    ''' stores nothing in TarifBlock itself.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The descriptor passed here is the same shared object that registers _Id_Stub and the
            ' other Id callbacks below, which is how this generic call finds the Id slot of this
            ' instance.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of Integer)(Me, TarifBlock.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' Setting goes through the same descriptor, whose SetImplementationValue callback is
            ' the routine in this class that writes into ImplementationEntity.Id.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).SetValue(Of Integer)(Me, TarifBlock.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Byte array handled like the other scalars; EditorBrowsable Advanced keeps it out of the
    ''' default IntelliSense list, and this code passes the array reference through as is in both
    ''' directions.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of Byte())(Me, TarifBlock.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).SetValue(Of Byte())(Me, TarifBlock.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Text value with no constraint in this class, since _Erfassungscode_Validate adds no results.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of String)(Me, TarifBlock.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).SetValue(Of String)(Me, TarifBlock.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Bezeichnung follows the same descriptor pattern as Erfassungscode, and its validation
    ''' routine also adds nothing.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bezeichnung() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of String)(Me, TarifBlock.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).SetValue(Of String)(Me, TarifBlock.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Integer property stored and reached the same way as Id, through its own descriptor.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Nr_mde_lbl() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of Integer)(Me, TarifBlock.DetailsClass.PropertySetProperties.Nr_mde_lbl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).SetValue(Of Integer)(Me, TarifBlock.DetailsClass.PropertySetProperties.Nr_mde_lbl, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Read-only navigation to the related TarifBlockDetail entities; with no setter, the
    ''' collection object can be used but not replaced through this property.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property TarifBlockDetailCollection() As Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.TarifBlockDetail)
        Get
            ' The type argument here is the element type TarifBlockDetail, and this overload
            ' returns the EntityCollection registered for the relation's descriptor.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifBlockDetail)(Me, TarifBlock.DetailsClass.PropertySetProperties.TarifBlockDetailCollection)
        End Get
    End Property
    
    ''' <summary>
    ''' Query view of the same relation: it uses the same TarifBlockDetailCollection descriptor as
    ''' the property above, but returns an IDataServiceQueryable through GetQuery instead of the
    ''' loaded collection.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property TarifBlockDetailCollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.TarifBlockDetail)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).GetQuery(Of Global.LightSwitchApplication.TarifBlockDetail)(Me, TarifBlock.DetailsClass.PropertySetProperties.TarifBlockDetailCollection)
        End Get
    End Property
    
    ''' <summary>
    ''' Per-instance companion of TarifBlock. Its six type arguments tie together the entity, this
    ''' class, the IImplementation backing contract, the typed PropertySet and the command and
    ''' method sets, and it owns the Data slots that the stubs in PropertySetProperties hand out.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass, TarifBlock.DetailsClass.IImplementation, TarifBlock.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifBlock, TarifBlock.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifBlock, TarifBlock.DetailsClass))
        
        ''' <summary>
        ''' Runs once per AppDomain before DetailsClass is first used, and registers the
        ''' entity-level callbacks for TarifBlock.
        ''' </summary>
        Shared Sub New()
            ' The entry bundles the factory, the post-creation hook and the save-with-errors
            ' check; it goes into the ReadOnly shared field __TarifBlockEntry, which VB lets only
            ' a shared constructor assign.
            __TarifBlockEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).Entry(AddressOf __TarifBlock_CreateNew, AddressOf __TarifBlock_Created, AddressOf __TarifBlock_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties forces that class's shared
            ' initializers to run, so all six property entries exist once this constructor
            ' finishes.
            Dim initializeEntry = TarifBlock.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Factory for new entities inside a given entity set; it goes through the public
        ''' constructor, so Initialize runs for each entity made this way.
        ''' </summary>
        Private Shared Function __TarifBlock_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.TarifBlock)) As LightSwitchApplication.TarifBlock
            Return New LightSwitchApplication.TarifBlock(es)
        End Function
        
        ''' <summary>
        ''' Hook called with each new entity; its empty body leaves the entity as the constructor
        ''' built it.
        ''' </summary>
        Private Shared Sub __TarifBlock_Created(ByVal e As LightSwitchApplication.TarifBlock)
        End Sub
        
        ''' <summary>
        ''' Returns False for every TarifBlock, whatever its values, because result never changes
        ''' from its starting value.
        ''' </summary>
        Private Shared Function __TarifBlock_AllowSaveWithErrors(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' Empty, so the Data fields declared at the end of this class start at their default
        ''' values.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows hides the inherited Commands member by name; the getter forwards to the base, so
        ''' both paths return the same object, typed as the TarifBlock command set.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of TarifBlock, TarifBlock.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Methods uses the same forwarding pattern as Commands.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of TarifBlock, TarifBlock.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the typed PropertySet, so callers get named accessors instead of looking items
        ''' up by entry.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As TarifBlock.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed view over the property items of one entity; each accessor looks up its item by the
        ''' matching shared entry from PropertySetProperties.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of TarifBlock, TarifBlock.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing if the item found for the Id
                    ' entry is not an Integer storage property, so callers must allow for Nothing.
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte())
                Get
                    ' Same lookup for RowVersion, with Byte() as the value type.
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Nr_mde_lbl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer)
                Get
                    ' Typed as Integer, matching both the public Nr_mde_lbl property and the
                    ' IImplementation member.
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.Nr_mde_lbl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property TarifBlockDetailCollection() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail)
                Get
                    ' The relation comes back as a collection property, not a storage property; a
                    ' mismatched item still gives Nothing through TryCast.
                    Return TryCast(MyBase.GetItem(TarifBlock.DetailsClass.PropertySetProperties.TarifBlockDetailCollection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Holds one shared descriptor per property. Each descriptor pairs the property name with
        ''' the callbacks for that property, and TarifBlock's getters and setters and PropertySet's
        ''' accessors all pass the same descriptor object.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Storage entries take the name followed by six callbacks: slot stub, read-only check,
            ''' validation, read and write of the backing value, and change hook; the name "Id"
            ''' matches the property on TarifBlock and IImplementation.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Entry("Bezeichnung", AddressOf _Bezeichnung_Stub, AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Nr_mde_lbl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Entry("Nr_mde_lbl", AddressOf _Nr_mde_lbl_Stub, AddressOf _Nr_mde_lbl_ComputeIsReadOnly, AddressOf _Nr_mde_lbl_Validate, AddressOf _Nr_mde_lbl_GetImplementationValue, AddressOf _Nr_mde_lbl_SetImplementationValue, AddressOf _Nr_mde_lbl_OnValueChanged)
            
            ''' <summary>
            ''' Collection entries take only three callbacks: the stub for the Data slot, one for
            ''' the referenced entities and one that returns the backing collection; there is no
            ''' setter, validation or change hook.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifBlockDetailCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail).Entry("TarifBlockDetailCollection", AddressOf _TarifBlockDetailCollection_Stub, AddressOf _TarifBlockDetailCollection_GetReferencedEntities, AddressOf _TarifBlockDetailCollection_GetEntityCollection)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Hands this instance's _Id slot and the caller's state sf to the callback c; this
            ''' stub is how code shared across all entities reaches a private per-instance field it
            ''' cannot name.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity, so this routine never makes Id read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so this routine contributes no validation results for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.TarifBlock, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads straight from ImplementationEntity, the IImplementation object behind this
            ''' details instance; this getter and the setter below are the only code here that
            ''' touches the backing Id.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As TarifBlock.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes v into the backing object unchanged; for example, v = 42 leaves
            ''' ImplementationEntity.Id at 42, with no range check.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As TarifBlock.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Empty, so a change to Id starts no follow-up work in this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.TarifBlock)
            End Sub
            
            ''' <summary>
            ''' Same slot hand-off as _Id_Stub, for the _RowVersion field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte()).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity, so this routine does not make RowVersion read-only
            ''' either.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.TarifBlock, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the array reference held by the backing object.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As TarifBlock.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Stores the given array reference in the backing object, so a Nothing array is passed
            ''' on as Nothing.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As TarifBlock.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.TarifBlock)
            End Sub
            
            ''' <summary>
            ''' Hands out the _Erfassungscode slot the same way the Id stub does.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub
            
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds no validation results, so an empty or Nothing string is not rejected here.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.TarifBlock, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As TarifBlock.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            ''' <summary>
            ''' Writes the string to the backing object without trimming or any other change.
            ''' </summary>
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As TarifBlock.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.TarifBlock)
            End Sub
            
            ''' <summary>
            ''' Hands out the _Bezeichnung slot to the callback along with sf.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._Bezeichnung, sf)
            End Sub
            
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, matching the other scalar validators in this class.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As LightSwitchApplication.TarifBlock, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As TarifBlock.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As TarifBlock.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As LightSwitchApplication.TarifBlock)
            End Sub
            
            ''' <summary>
            ''' Hands out the _Nr_mde_lbl slot, the last of the five scalar stubs.
            ''' </summary>
            Private Shared Sub _Nr_mde_lbl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._Nr_mde_lbl, sf)
            End Sub
            
            Private Shared Function _Nr_mde_lbl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.TarifBlock) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Nr_mde_lbl_Validate(ByVal e As LightSwitchApplication.TarifBlock, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Nr_mde_lbl_GetImplementationValue(ByVal d As TarifBlock.DetailsClass) As Integer
                ' The Integer value passes through both ways without conversion; for example, -1
                ' is read back as -1.
                Return d.ImplementationEntity.Nr_mde_lbl
            End Function
            
            Private Shared Sub _Nr_mde_lbl_SetImplementationValue(ByVal d As TarifBlock.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Nr_mde_lbl = v
            End Sub
            
            ''' <summary>
            ''' Empty change hook, as for the other four scalar properties.
            ''' </summary>
            Private Shared Sub _Nr_mde_lbl_OnValueChanged(ByVal e As LightSwitchApplication.TarifBlock)
            End Sub
            
            ''' <summary>
            ''' Gives the callback this instance's _TarifBlockDetailCollection slot, the same way
            ''' the scalar stubs hand out theirs.
            ''' </summary>
            Private Shared Sub _TarifBlockDetailCollection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of TarifBlock.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail).Data), ByVal d As TarifBlock.DetailsClass, ByVal sf As Object)
                c(d, d._TarifBlockDetailCollection, sf)
            End Sub
            
            Private Shared Function _TarifBlockDetailCollection_GetReferencedEntities(ByVal d As TarifBlock.DetailsClass) As System.Collections.Generic.IEnumerable(Of Global.LightSwitchApplication.TarifBlockDetail)
                ' Delegates to the details object's GetReferencedEntities with both the relation's
                ' entry and its Data slot, typed to TarifBlockDetail and that entity's
                ' DetailsClass.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.TarifBlockDetail, Global.LightSwitchApplication.TarifBlockDetail.DetailsClass)(TarifBlock.DetailsClass.PropertySetProperties.TarifBlockDetailCollection, d._TarifBlockDetailCollection)
            End Function
            
            Private Shared Function _TarifBlockDetailCollection_GetEntityCollection(ByVal d As TarifBlock.DetailsClass) As System.Collections.IEnumerable
                ' Returns the backing object's collection as a plain IEnumerable, matching the
                ' read-only non-generic member of IImplementation.
                Return d.ImplementationEntity.TarifBlockDetailCollection
            End Function
        End Class
        
        ''' <summary>
        ''' Set once in the shared constructor above, so a single set of entity-level callbacks
        ''' serves all TarifBlock instances.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __TarifBlockEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of TarifBlock, TarifBlock.DetailsClass).Entry
        
        ''' <summary>
        ''' Contract for the backing object behind ImplementationEntity: one member per property
        ''' with the same names and types as TarifBlock's public properties, except that the
        ''' relation is only a read-only non-generic IEnumerable.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Erfassungscode() As String
            
            Property Bezeichnung() As String
            
            Property Nr_mde_lbl() As Integer
            
            ReadOnly Property TarifBlockDetailCollection() As System.Collections.IEnumerable
        End Interface
        
        ''' <summary>
        ''' Per-instance slot for Id, reached only through _Id_Stub; the fields below follow the
        ''' same rule for their own properties.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Nr_mde_lbl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of TarifBlock, TarifBlock.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Slot for the relation, passed out by its stub and also used by
        ''' _TarifBlockDetailCollection_GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _TarifBlockDetailCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of TarifBlock, TarifBlock.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail).Data
    End Class
End Class
