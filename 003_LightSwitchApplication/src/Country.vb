' Defines the Country entity. Its public properties read and write values through the shared
' EntityDetails helpers and hold no fields of their own. Each property is keyed by a static entry
' in DetailsClass.PropertySetProperties. Each entry bundles shared delegates that reach the
' per-instance Data field in DetailsClass and the backing IImplementation object exposed as
' ImplementationEntity. Four storage properties (Id, RowVersion, Code, Bezeichnung) map straight
' to that backing object, Code_Land is computed from Code and Bezeichnung, and five navigation
' properties expose related Patient, Garant and Mitarbeiter rows both as collections and as
' queries. The shared constructor of DetailsClass builds the entity entry and forces all property
' entries into existence before any instance is used.
Imports System.ComponentModel
Imports System.Xml.Serialization

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Country is sealed and passes itself and its nested DetailsClass to EntityObject, so the base
''' class and every EntityDetails helper call below are typed to this exact pair.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Country
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Country, Country.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        ' Delegates with a Nothing entity set, so the parameterless path runs the same base
        ' construction and Initialize call as the set-bound constructor.
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Country))
        ' The base constructor must run first; it receives the entity set the new instance belongs
        ' to, which may be Nothing when reached from the parameterless constructor.
        MyBase.New(entitySet)
        ' Initialize runs once the base object exists and binds this instance to its DetailsClass.
        ' Every getter and setter below passes Me to EntityDetails, so they rely on this step
        ' having completed.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the running application instance, typed so its workspace is this program's
            ' DataWorkspace class.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service,
            ' then to the workspace owning the service, and casts the result. CType throws
            ' InvalidCastException if the workspace is of any other type.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' Reads through the Id entry. The entry's GetImplementationValue delegate returns
            ' ImplementationEntity.Id, so the value lives on the backing object, not in this
            ' class.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Integer)(Me, Country.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' Writes through the same entry, whose SetImplementationValue delegate assigns
            ' ImplementationEntity.Id. Its read-only check, _Id_ComputeIsReadOnly, returns False
            ' for every Country.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).SetValue(Of Integer)(Me, Country.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides RowVersion from ordinary member lists while it stays public
    ''' and settable.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            ' The byte array comes from ImplementationEntity.RowVersion through the entry's
            ' GetImplementationValue delegate.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Byte())(Me, Country.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' Assigns the array through the RowVersion entry, ending in
            ' _RowVersion_SetImplementationValue on the backing object.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).SetValue(Of Byte())(Me, Country.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Code() As String
        Get
            ' Reads Code from the backing object via the Code entry. Code_Land depends on this
            ' value.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of String)(Me, Country.DetailsClass.PropertySetProperties.Code)
        End Get
        Set
            ' Writes Code through its entry. The change hook _Code_OnValueChanged has an empty
            ' body, so nothing else reacts here.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).SetValue(Of String)(Me, Country.DetailsClass.PropertySetProperties.Code, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bezeichnung() As String
        Get
            ' Reads Bezeichnung via its entry from ImplementationEntity.Bezeichnung. It is the
            ' second input to Code_Land.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of String)(Me, Country.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            ' Writes Bezeichnung through its entry. The validation delegate for this property adds
            ' no results.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).SetValue(Of String)(Me, Country.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Code_Land has only a getter. Its value comes from the entry's ComputeValue delegate, which
    ''' calls Code_Land_Compute; it is never read from the backing object.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Code_Land() As String
        Get
            ' Passes the computed entry, not a storage entry, so GetValue obtains the string from
            ' _Code_Land_ComputeValue.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of String)(Me, Country.DetailsClass.PropertySetProperties.Code_Land)
        End Get
    End Property
    
    ''' <summary>
    ''' Land, e_Land and ag_Land are all Patient collections. They differ only in the entry they
    ''' pass, so each maps to its own member on the backing object.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Land() As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            ' GetValue with the Land entry yields the EntityCollection of related Patient rows.
            ' The entry's GetEntityCollection delegate reads ImplementationEntity.Land.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property LandQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            ' Uses the same Land entry as the collection property but calls GetQuery, returning an
            ' IDataServiceQueryable over the related Patient rows instead of the collection
            ' object.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetQuery(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property e_Land() As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            ' Collection view of the e_Land relation, keyed by the e_Land entry and fed from
            ' ImplementationEntity.e_Land.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.e_Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property e_LandQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            ' Query counterpart of e_Land. It shares that entry, so both describe the same set of
            ' related Patient rows.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetQuery(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.e_Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ag_Land() As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            ' Collection view of the ag_Land relation, the third distinct Patient relation on
            ' Country.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.ag_Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ag_LandQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            ' Query over the ag_Land relation, keyed by the ag_Land entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetQuery(Of Patient)(Me, Country.DetailsClass.PropertySetProperties.ag_Land)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property CountryGarant() As Microsoft.LightSwitch.Framework.EntityCollection(Of Garant)
        Get
            ' Related Garant rows, reached through the CountryGarant entry and
            ' ImplementationEntity.CountryGarant.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Garant)(Me, Country.DetailsClass.PropertySetProperties.CountryGarant)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property CountryGarantQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Garant)
        Get
            ' Query form of CountryGarant over Garant rows.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetQuery(Of Garant)(Me, Country.DetailsClass.PropertySetProperties.CountryGarant)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MitarbeiterCollection() As Microsoft.LightSwitch.Framework.EntityCollection(Of Mitarbeiter)
        Get
            ' Related Mitarbeiter rows, fed from ImplementationEntity.MitarbeiterCollection.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetValue(Of Mitarbeiter)(Me, Country.DetailsClass.PropertySetProperties.MitarbeiterCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MitarbeiterCollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Mitarbeiter)
        Get
            ' Query form of MitarbeiterCollection, keyed by the same entry as the collection.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).GetQuery(Of Mitarbeiter)(Me, Country.DetailsClass.PropertySetProperties.MitarbeiterCollection)
        End Get
    End Property
    
    ''' <summary>
    ''' Produces the Code_Land value. It receives result ByRef from _Code_Land_ComputeValue, which
    ''' starts it at Nothing, and is private yet reachable from the nested PropertySetProperties
    ''' class.
    ''' </summary>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub Code_Land_Compute(ByRef result As String)
        ' VB's & treats a Nothing string as empty. Code "AB" with Bezeichnung "Alpha" gives "AB
        ' Alpha", Code "AB" with Bezeichnung Nothing gives "AB ", and both Nothing give a single
        ' space, so the result is never Nothing.
        result = Me.Code & " " & Me.Bezeichnung
    End Sub
    
    ''' <summary>
    ''' DetailsClass holds the per-instance Data for every property plus the static tables the
    ''' framework uses to create Country instances and reach their properties. Its generic arguments
    ''' tie in IImplementation, PropertySet and the command and method sets.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass, Country.DetailsClass.IImplementation, Country.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Country, Country.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Country, Country.DetailsClass))
        
        ''' <summary>
        ''' Runs once, before the first use of DetailsClass, and fills the shared entity entry.
        ''' </summary>
        Shared Sub New()
            ' The entity entry bundles three shared callbacks: one creates a Country for a given
            ' entity set, one is a post-creation hook, and one decides save-with-errors.
            __CountryEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).Entry(AddressOf __Country_CreateNew, AddressOf __Country_Created, AddressOf __Country_AllowSaveWithErrors)
            ' Reading one shared field of PropertySetProperties makes that class run its shared
            ' field initializers, so all ten property entries exist once DetailsClass is ready.
            ' The local matters only for that side effect.
            Dim initializeEntry = Country.DetailsClass.PropertySetProperties.Id
        End Sub
        ''' <summary>
        ''' The framework calls this factory with an entity set. It goes through the set-bound
        ''' constructor, so Initialize runs for every instance it creates.
        ''' </summary>
        Private Shared Function __Country_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.Country)) As LightSwitchApplication.Country
            Return New LightSwitchApplication.Country(es)
        End Function
        
        ''' <summary>
        ''' Post-creation hook with an empty body, so a new Country gets no default values here.
        ''' </summary>
        Private Shared Sub __Country_Created(ByVal e As LightSwitchApplication.Country)
        End Sub
        
        ''' <summary>
        ''' Returns False for any Country passed in. It never inspects e.
        ''' </summary>
        Private Shared Function __Country_AllowSaveWithErrors(ByVal e As LightSwitchApplication.Country) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows replaces the inherited Commands with a member typed to Country's command set. It
        ''' returns the very object MyBase.Commands holds.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Country, Country.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern for Methods: the result is typed to Country's method set and is the base
        ''' object itself.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Country, Country.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the base property set as PropertySet, so callers reach the named, typed
        ''' accessors defined below without casting.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Country.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' PropertySet gives typed access to each property's runtime object by looking up the
        ''' matching static entry through the base GetItem.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Country, Country.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the item stored under the Id
                    ' entry is not an Integer storage property.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte())
                Get
                    ' Same lookup for RowVersion, typed to a Byte() storage property.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Code() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String)
                Get
                    ' Typed lookup for Code. A String storage property is expected, and anything
                    ' else yields Nothing.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.Code), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Bezeichnung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String)
                Get
                    ' Typed lookup for Bezeichnung, another String storage property.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Code_Land() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String)
                Get
                    ' Code_Land is cast to EntityComputedProperty, matching its computed entry. A
                    ' storage-property cast would return Nothing here.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.Code_Land), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Land() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient)
                Get
                    ' Collection accessors return EntityCollectionProperty typed by the related
                    ' entity, here Patient.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.Land), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient))
                End Get
            End Property
            
            Public ReadOnly Property e_Land() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient)
                Get
                    ' Lookup for e_Land, also a Patient collection property.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.e_Land), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient))
                End Get
            End Property
            
            Public ReadOnly Property ag_Land() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient)
                Get
                    ' Lookup for ag_Land, the third Patient collection property.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.ag_Land), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient))
                End Get
            End Property
            
            Public ReadOnly Property CountryGarant() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant)
                Get
                    ' Lookup for CountryGarant, typed to Garant.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.CountryGarant), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant))
                End Get
            End Property
            
            Public ReadOnly Property MitarbeiterCollection() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter)
                Get
                    ' Lookup for MitarbeiterCollection, typed to Mitarbeiter.
                    Return TryCast(MyBase.GetItem(Country.DetailsClass.PropertySetProperties.MitarbeiterCollection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Holds one static entry per property. Each entry names its property and binds the shared
        ''' callbacks below, and those callbacks take the details or entity object as an argument,
        ''' so one entry serves every Country instance.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' A storage entry takes its delegates in this order: Stub to reach the Data field,
            ''' read-only check, validation, read and write of the backing value, and a change hook.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' Storage entry for RowVersion, bound to its six callbacks in the same order as Id.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Storage entry for Code. Its String type must agree with IImplementation.Code and the
            ''' public property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Entry("Code", AddressOf _Code_Stub, AddressOf _Code_ComputeIsReadOnly, AddressOf _Code_Validate, AddressOf _Code_GetImplementationValue, AddressOf _Code_SetImplementationValue, AddressOf _Code_OnValueChanged)
            
            ''' <summary>
            ''' Storage entry for Bezeichnung, same shape as Code.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Entry("Bezeichnung", AddressOf _Bezeichnung_Stub, AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)
            
            ''' <summary>
            ''' A computed entry takes only Stub, Validate and ComputeValue. It has no read or write
            ''' delegates because its value is derived.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Code_Land As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String).Entry("Code_Land", AddressOf _Code_Land_Stub, AddressOf _Code_Land_Validate, AddressOf _Code_Land_ComputeValue)
            
            ''' <summary>
            ''' A collection entry takes Stub, GetReferencedEntities and GetEntityCollection. There
            ''' is no write delegate, and the rows are read from the backing object.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry("Land", AddressOf _Land_Stub, AddressOf _Land_GetReferencedEntities, AddressOf _Land_GetEntityCollection)
            
            ''' <summary>
            ''' Same shape as Land, bound to the e_Land callbacks and the _e_Land Data field.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly e_Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry("e_Land", AddressOf _e_Land_Stub, AddressOf _e_Land_GetReferencedEntities, AddressOf _e_Land_GetEntityCollection)
            
            ''' <summary>
            ''' Same shape again, bound to the ag_Land callbacks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ag_Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Entry("ag_Land", AddressOf _ag_Land_Stub, AddressOf _ag_Land_GetReferencedEntities, AddressOf _ag_Land_GetEntityCollection)
            
            ''' <summary>
            ''' Collection entry whose element type is Garant rather than Patient.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CountryGarant As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant).Entry("CountryGarant", AddressOf _CountryGarant_Stub, AddressOf _CountryGarant_GetReferencedEntities, AddressOf _CountryGarant_GetEntityCollection)
            
            ''' <summary>
            ''' Collection entry for Mitarbeiter rows.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MitarbeiterCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter).Entry("MitarbeiterCollection", AddressOf _MitarbeiterCollection_Stub, AddressOf _MitarbeiterCollection_GetReferencedEntities, AddressOf _MitarbeiterCollection_GetEntityCollection)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Each Stub invokes callback c with the details object, that property's Data field on
            ''' it, and sf. This lets shared framework code reach a per-instance field through one
            ''' static delegate.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False unconditionally, so Id is reported writable for every Country.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Country) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so no results are added to builder r for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.Country, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' The end of the public Id getter's path: the value is read from the backing object
            ''' that implements IImplementation.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As Country.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' The end of the public Id setter's path: the value is stored on the backing object.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Country.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' Id change hook with an empty body.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.Country)
            End Sub
            
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte()).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Hands the callback the _RowVersion Data field of this details instance.
                c(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False, so RowVersion is reported writable like the other storage properties.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Country) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation results for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.Country, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Country.DetailsClass) As Byte()
                ' Reads the byte array straight from the backing object.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Country.DetailsClass, ByVal v As Byte())
                ' Stores the byte array on the backing object.
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.Country)
            End Sub
            
            
            Private Shared Sub _Code_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to the _Code Data field.
                c(d, d._Code, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every Country, so Code is reported writable.
            ''' </summary>
            Private Shared Function _Code_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Country) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' No validation results for Code.
            ''' </summary>
            Private Shared Sub _Code_Validate(ByVal e As LightSwitchApplication.Country, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Code_GetImplementationValue(ByVal d As Country.DetailsClass) As String
                ' Source of the Code value that both the public getter and Code_Land_Compute see.
                Return d.ImplementationEntity.Code
            End Function
            
            Private Shared Sub _Code_SetImplementationValue(ByVal d As Country.DetailsClass, ByVal v As String)
                ' Stores Code on the backing object.
                d.ImplementationEntity.Code = v
            End Sub
            
            Private Shared Sub _Code_OnValueChanged(ByVal e As LightSwitchApplication.Country)
            End Sub
            
            
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to the _Bezeichnung Data field.
                c(d, d._Bezeichnung, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False, so Bezeichnung is reported writable.
            ''' </summary>
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Country) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so Bezeichnung has no checks beyond whatever the framework applies itself.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(ByVal e As LightSwitchApplication.Country, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As Country.DetailsClass) As String
                ' Source of Bezeichnung for the public getter and for Code_Land.
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As Country.DetailsClass, ByVal v As String)
                ' Stores Bezeichnung on the backing object.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As LightSwitchApplication.Country)
            End Sub
            
            
            Private Shared Sub _Code_Land_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes to the computed Data field _Code_Land, which no backing-object member
                ' feeds.
                c(d, d._Code_Land, sf)
            End Sub
            
            ''' <summary>
            ''' No validation results for Code_Land.
            ''' </summary>
            Private Shared Sub _Code_Land_Validate(ByVal e As LightSwitchApplication.Country, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Starts result at Nothing and lets the private Code_Land_Compute on e overwrite it
            ''' ByRef. Whatever that method leaves in result is returned.
            ''' </summary>
            Private Shared Function _Code_Land_ComputeValue(ByVal e As LightSwitchApplication.Country) As String
                Dim result As String = Nothing
                e.Code_Land_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _Land_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to the _Land Data field.
                c(d, d._Land, sf)
            End Sub
            
            Private Shared Function _Land_GetReferencedEntities(ByVal d As Country.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                ' Passes both the Land entry and this instance's _Land Data to the base helper,
                ' which yields the Patient entities referenced through that relation.
                Return d.GetReferencedEntities(Of Patient, Patient.DetailsClass)(Country.DetailsClass.PropertySetProperties.Land, d._Land)
            End Function
            
            Private Shared Function _Land_GetEntityCollection(ByVal d As Country.DetailsClass) As System.Collections.IEnumerable
                ' Returns the untyped IEnumerable from the backing object. IImplementation
                ' declares every collection as non-generic IEnumerable.
                Return d.ImplementationEntity.Land
            End Function
            
            
            Private Shared Sub _e_Land_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to _e_Land.
                c(d, d._e_Land, sf)
            End Sub
            
            Private Shared Function _e_Land_GetReferencedEntities(ByVal d As Country.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                ' Referenced Patient entities for e_Land, using that entry and its own Data field,
                ' so these results stay separate from Land's.
                Return d.GetReferencedEntities(Of Patient, Patient.DetailsClass)(Country.DetailsClass.PropertySetProperties.e_Land, d._e_Land)
            End Function
            
            Private Shared Function _e_Land_GetEntityCollection(ByVal d As Country.DetailsClass) As System.Collections.IEnumerable
                ' Untyped e_Land rows from the backing object.
                Return d.ImplementationEntity.e_Land
            End Function
            
            
            Private Shared Sub _ag_Land_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to _ag_Land.
                c(d, d._ag_Land, sf)
            End Sub
            
            Private Shared Function _ag_Land_GetReferencedEntities(ByVal d As Country.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                ' Referenced Patient entities for ag_Land, resolved through the ag_Land entry and
                ' Data.
                Return d.GetReferencedEntities(Of Patient, Patient.DetailsClass)(Country.DetailsClass.PropertySetProperties.ag_Land, d._ag_Land)
            End Function
            
            Private Shared Function _ag_Land_GetEntityCollection(ByVal d As Country.DetailsClass) As System.Collections.IEnumerable
                ' Untyped ag_Land rows from the backing object.
                Return d.ImplementationEntity.ag_Land
            End Function
            
            
            Private Shared Sub _CountryGarant_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to _CountryGarant.
                c(d, d._CountryGarant, sf)
            End Sub
            
            Private Shared Function _CountryGarant_GetReferencedEntities(ByVal d As Country.DetailsClass) As System.Collections.Generic.IEnumerable(Of Garant)
                ' Referenced Garant entities, with Garant.DetailsClass as the second type
                ' argument.
                Return d.GetReferencedEntities(Of Garant, Garant.DetailsClass)(Country.DetailsClass.PropertySetProperties.CountryGarant, d._CountryGarant)
            End Function
            
            Private Shared Function _CountryGarant_GetEntityCollection(ByVal d As Country.DetailsClass) As System.Collections.IEnumerable
                ' Untyped CountryGarant rows from the backing object.
                Return d.ImplementationEntity.CountryGarant
            End Function
            
            
            Private Shared Sub _MitarbeiterCollection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Country.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter).Data), ByVal d As Country.DetailsClass, ByVal sf As Object)
                ' Routes the callback to _MitarbeiterCollection.
                c(d, d._MitarbeiterCollection, sf)
            End Sub
            
            Private Shared Function _MitarbeiterCollection_GetReferencedEntities(ByVal d As Country.DetailsClass) As System.Collections.Generic.IEnumerable(Of Mitarbeiter)
                ' Referenced Mitarbeiter entities for this relation.
                Return d.GetReferencedEntities(Of Mitarbeiter, Mitarbeiter.DetailsClass)(Country.DetailsClass.PropertySetProperties.MitarbeiterCollection, d._MitarbeiterCollection)
            End Function
            
            Private Shared Function _MitarbeiterCollection_GetEntityCollection(ByVal d As Country.DetailsClass) As System.Collections.IEnumerable
                ' Untyped MitarbeiterCollection rows from the backing object.
                Return d.ImplementationEntity.MitarbeiterCollection
            End Function
        End Class
        
        ''' <summary>
        ''' Holds the entity entry built in the shared constructor. As a ReadOnly shared field it
        ''' can be assigned only there.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __CountryEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Country, Country.DetailsClass).Entry
        
        ''' <summary>
        ''' The contract for the backing object reached as ImplementationEntity. The four storage
        ''' properties are read-write, the five collections are read-only untyped IEnumerable, and
        ''' Code_Land is absent because it is computed.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Read and written by _Id_GetImplementationValue and _Id_SetImplementationValue.
            ''' </summary>
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Code() As String
            
            Property Bezeichnung() As String
            
            ''' <summary>
            ''' Read by _Land_GetEntityCollection. Only enumeration is required of the implementer.
            ''' </summary>
            ReadOnly Property Land() As System.Collections.IEnumerable
            
            ReadOnly Property e_Land() As System.Collections.IEnumerable
            
            ReadOnly Property ag_Land() As System.Collections.IEnumerable
            
            ReadOnly Property CountryGarant() As System.Collections.IEnumerable
            
            ReadOnly Property MitarbeiterCollection() As System.Collections.IEnumerable
        End Interface
        
        ''' <summary>
        ''' Per-instance Data for Id, handed to the framework only by _Id_Stub. DebuggerBrowsable
        ''' Never hides it from debugger views.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Per-instance Data for RowVersion, reached via _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' Per-instance Data for Code, reached via _Code_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Data
        
        ''' <summary>
        ''' Per-instance Data for Bezeichnung, reached via _Bezeichnung_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Country, Country.DetailsClass, String).Data
        
        ''' <summary>
        ''' Data for the computed Code_Land, reached via _Code_Land_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Code_Land As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Country, Country.DetailsClass, String).Data
        
        ''' <summary>
        ''' Data for the Land relation. It is also passed to GetReferencedEntities in
        ''' _Land_GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data
        
        ''' <summary>
        ''' Data for e_Land, used by its Stub and GetReferencedEntities callbacks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _e_Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data
        
        ''' <summary>
        ''' Data for ag_Land, used the same way.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ag_Land As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Patient).Data
        
        ''' <summary>
        ''' Data for CountryGarant, used by its Stub and GetReferencedEntities callbacks.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _CountryGarant As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Garant).Data
        
        ''' <summary>
        ''' Data for MitarbeiterCollection, the last of the ten per-instance fields matching the ten
        ''' entries.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MitarbeiterCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Country, Country.DetailsClass, Mitarbeiter).Data
    End Class
End Class
