Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Entity with scalar columns plus a one-to-many link to ReOffKopf rows. As in the other entities,
''' every property reads and writes through the shared EntityDetails helpers keyed by an Entry from
''' DetailsClass.PropertySetProperties.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Zahlungskonditionen
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Chains with Nothing for the entity set, so both constructors run the same Initialize
        ' step.
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Zahlungskonditionen))
        MyBase.New(entitySet)
        ' Runs only after the base constructor, so the details object is attached to a fully
        ' constructed entity. __Zahlungskonditionen_CreateNew also reaches this line.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the application-wide current instance, independent of this entity's set.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from the entity to its set, to the data service, and on to the workspace.
            ' CType throws InvalidCastException for a workspace of another type, and a Nothing
            ' link raises NullReferenceException.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' GetValue with the Id entry ends in _Id_GetImplementationValue, which reads the
            ' backing object.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetValue(Of Integer)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' The write is routed through the Id entry, whose read-only callback always returns
            ' False and whose validation adds nothing.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).SetValue(Of Integer)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from default IntelliSense by EditorBrowsable(Advanced) but still public. It uses the
    ''' same GetValue/SetValue route as the other properties.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetValue(Of Byte())(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).SetValue(Of Byte())(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bezeichnung() As String
        Get
            ' Reads through the Bezeichnung entry. Nothing is returned as Nothing, since no
            ' default is applied on this path.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetValue(Of String)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).SetValue(Of String)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tage() As Integer
        Get
            ' Integer read through the Tage entry, the second Integer property next to Id. Passing
            ' the wrong entry would silently read the other one.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetValue(Of Integer)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Tage)
        End Get
        Set
            ' No range rule sits between this setter and the backing object, so zero or negative
            ' values pass through.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).SetValue(Of Integer)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.Tage, value)
        End Set
    End Property
    
    ''' <summary>
    ''' There is no setter, so the collection object itself cannot be replaced through this
    ''' property. GetValue(Of ReOffKopf) returns the EntityCollection registered under the
    ''' collection entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollection() As Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            ' Keyed by the same collection entry as ReOffKopfCollection, but returns a queryable
            ' over the related ReOffKopf rows instead of the collection object.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffKopf)(Me, Zahlungskonditionen.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property
    
    ''' <summary>
    ''' Holds per-instance Data fields and the nested Entry and callback classes. The base generic
    ''' arguments fix ImplementationEntity to IImplementation and Properties to PropertySet.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Zahlungskonditionen.DetailsClass.IImplementation, Zahlungskonditionen.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass))
        
        ''' <summary>
        ''' Runs once for the type, before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()
            ' Registers the factory, the after-creation hook and the save-with-errors check for
            ' this entity type.
            __ZahlungskonditionenEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).Entry(AddressOf __Zahlungskonditionen_CreateNew, AddressOf __Zahlungskonditionen_Created, AddressOf __Zahlungskonditionen_AllowSaveWithErrors)
            ' Touching a shared field forces the PropertySetProperties field initializers to run,
            ' so all five Entry objects are built together with DetailsClass.
            Dim initializeEntry = Zahlungskonditionen.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __Zahlungskonditionen_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.Zahlungskonditionen)) As LightSwitchApplication.Zahlungskonditionen
            ' Creates the entity through the public constructor for set es, so Initialize runs
            ' here as well.
            Return New LightSwitchApplication.Zahlungskonditionen(es)
        End Function
        
        ''' <summary>
        ''' Empty, so new Zahlungskonditionen rows get no default Bezeichnung or Tage from this
        ''' code.
        ''' </summary>
        Private Shared Sub __Zahlungskonditionen_Created(ByVal e As LightSwitchApplication.Zahlungskonditionen)
        End Sub
        
        Private Shared Function __Zahlungskonditionen_AllowSaveWithErrors(ByVal e As LightSwitchApplication.Zahlungskonditionen) As System.Boolean
            ' Always False, so saving is not allowed to bypass validation errors for this type.
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Re-exposes MyBase.Commands under the concrete command-set type, with no added behaviour.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the typed PropertySet, so members such as Properties.ReOffKopfCollection are
        ''' reachable without a cast.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Zahlungskonditionen.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessors for the property objects, each looked up by its Entry.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing, not an exception, if the item under the Id entry is
                    ' not an Integer storage property.
                    Return TryCast(MyBase.GetItem(Zahlungskonditionen.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Zahlungskonditionen.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Zahlungskonditionen.DetailsClass.PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Tage() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer)
                Get
                    ' Tage uses the same Integer storage type as Id and differs only in the entry
                    ' passed to GetItem.
                    Return TryCast(MyBase.GetItem(Zahlungskonditionen.DetailsClass.PropertySetProperties.Tage), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property ReOffKopfCollection() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    ' The collection is an EntityCollectionProperty, matching its collection
                    ' Entry. A storage-property cast would yield Nothing.
                    Return TryCast(MyBase.GetItem(Zahlungskonditionen.DetailsClass.PropertySetProperties.ReOffKopfCollection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' One shared Entry per property, binding the name string to its callbacks. These entries
        ''' are the keys for GetValue, GetQuery, SetValue and GetItem in this file.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String).Entry("Bezeichnung", AddressOf _Bezeichnung_Stub, AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Entry("Tage", AddressOf _Tage_Stub, AddressOf _Tage_ComputeIsReadOnly, AddressOf _Tage_Validate, AddressOf _Tage_GetImplementationValue, AddressOf _Tage_SetImplementationValue, AddressOf _Tage_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopfCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry("ReOffKopfCollection", AddressOf _ReOffKopfCollection_Stub, AddressOf _ReOffKopfCollection_GetReferencedEntities, AddressOf _ReOffKopfCollection_GetEntityCollection)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Zahlungskonditionen.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Data), ByVal d As Zahlungskonditionen.DetailsClass, ByVal sf As Object)
                ' Gives the framework this instance's _Id field together with d and the unchanged
                ' state object sf. This is how a shared entry reaches per-instance storage.
                c(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Zahlungskonditionen) As System.Boolean
                ' Always False, so Id is never made read-only by this callback.
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.Zahlungskonditionen, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass) As Integer
                ' Reads directly from the backing object, which is already typed as
                ' IImplementation.
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass, ByVal v As Integer)
                ' Stores any Integer unchanged on the backing object.
                d.ImplementationEntity.Id = v
            End Sub
            
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.Zahlungskonditionen)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Zahlungskonditionen.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte()).Data), ByVal d As Zahlungskonditionen.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _RowVersion storage.
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Zahlungskonditionen) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.Zahlungskonditionen, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass) As Byte()
                ' Returns the Byte() value from the backing object without checks.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.Zahlungskonditionen)
            End Sub
            
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Zahlungskonditionen.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String).Data), ByVal d As Zahlungskonditionen.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _Bezeichnung storage.
                c(d, d._Bezeichnung, sf)
            End Sub
            
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Zahlungskonditionen) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Adds nothing to r, so empty or Nothing values of Bezeichnung are not rejected here.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As LightSwitchApplication.Zahlungskonditionen, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass, ByVal v As String)
                ' Assigns the String with no trimming or length limit.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As LightSwitchApplication.Zahlungskonditionen)
            End Sub
            
            Private Shared Sub _Tage_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Zahlungskonditionen.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Data), ByVal d As Zahlungskonditionen.DetailsClass, ByVal sf As Object)
                ' Routes the callback to this instance's _Tage storage.
                c(d, d._Tage, sf)
            End Sub
            
            Private Shared Function _Tage_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Zahlungskonditionen) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation result is added, so every Integer value of Tage, including negative
            ''' ones, is accepted by this code.
            ''' </summary>
            Private Shared Sub _Tage_Validate(ByVal e As LightSwitchApplication.Zahlungskonditionen, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Tage_GetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass) As Integer
                Return d.ImplementationEntity.Tage
            End Function
            
            Private Shared Sub _Tage_SetImplementationValue(ByVal d As Zahlungskonditionen.DetailsClass, ByVal v As Integer)
                ' Writes the Integer straight through. Example: assigning Tage = 30 stores 30 on
                ' the backing object with no conversion.
                d.ImplementationEntity.Tage = v
            End Sub
            
            ''' <summary>
            ''' The change hook has an empty body, so nothing recomputes when Tage changes.
            ''' </summary>
            Private Shared Sub _Tage_OnValueChanged(ByVal e As LightSwitchApplication.Zahlungskonditionen)
            End Sub
            
            Private Shared Sub _ReOffKopfCollection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Zahlungskonditionen.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data), ByVal d As Zahlungskonditionen.DetailsClass, ByVal sf As Object)
                ' Hands over the collection Data field. It is the same field that
                ' GetReferencedEntities receives below.
                c(d, d._ReOffKopfCollection, sf)
            End Sub
            
            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(ByVal d As Zahlungskonditionen.DetailsClass) As System.Collections.Generic.IEnumerable(Of Global.LightSwitchApplication.ReOffKopf)
                ' Produces the typed ReOffKopf sequence by passing the collection entry and
                ' _ReOffKopfCollection to DetailsClass.GetReferencedEntities.
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffKopf, Global.LightSwitchApplication.ReOffKopf.DetailsClass)(Zahlungskonditionen.DetailsClass.PropertySetProperties.ReOffKopfCollection, d._ReOffKopfCollection)
            End Function
            
            Private Shared Function _ReOffKopfCollection_GetEntityCollection(ByVal d As Zahlungskonditionen.DetailsClass) As System.Collections.IEnumerable
                ' Returns the backing object's untyped IEnumerable, matching the ReadOnly member
                ' declared in IImplementation.
                Return d.ImplementationEntity.ReOffKopfCollection
            End Function
        End Class
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ZahlungskonditionenEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass).Entry
        
        ''' <summary>
        ''' Members the backing object must provide. The scalar callbacks read and write them, and
        ''' the collection callback only enumerates.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Bezeichnung() As String
            
            Property Tage() As Integer
            
            ''' <summary>
            ''' ReadOnly and untyped: the backing object exposes only enumeration, and typed
            ''' ReOffKopf access comes through the collection callbacks.
            ''' </summary>
            ReadOnly Property ReOffKopfCollection() As System.Collections.IEnumerable
        End Interface
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReOffKopfCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Zahlungskonditionen, Zahlungskonditionen.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data
    End Class
End Class
