''' <summary>
''' Defines a postal-code record whose Plz, Ort, Id and RowVersion values live on a backing
''' implementation object, and whose related Patient, Garant and Mitarbeiter rows are reached as
''' collections or as composable queries. Every public property on ZipCode forwards to
''' EntityDetails.GetValue, SetValue or GetQuery and passes a shared entry from
''' DetailsClass.PropertySetProperties. Each entry bundles shared delegates that reach this
''' instance's storage field in DetailsClass, move values to and from ImplementationEntity,
''' validate, and answer whether the property is read-only. Plz_Ort is never stored: its entry's
''' compute delegate joins Plz and Ort with a space. Construction runs the base constructor first
''' and then EntityDetails.Initialize, so every property path goes through details that belong to
''' this instance.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class ZipCode
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ZipCode, ZipCode.DetailsClass)

    #Region "Constructors"

    ''' <summary>
    ''' Builds an entity with no entity set by passing Nothing to the set-taking constructor, so
    ''' both constructors share one initialization path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New()
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Ties the new entity to the given set through the base constructor and then initializes its
    ''' details. __ZipCode_CreateNew uses this overload when the entry is asked for a new ZipCode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of ZipCode))
        MyBase.New(entitySet)
        ' Runs only after MyBase.New has finished, so the details for this instance are set up on
        ' a fully constructed base object before any property getter can delegate to them.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).Initialize(Me)
    End Sub

    #End Region

    #Region "Private Properties"

    ''' <summary>
    ''' Returns the shared current application object, typed to this program's DataWorkspace; the
    ''' result does not depend on which set this entity belongs to.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property Application As Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service
            ' and the service's workspace. DirectCast throws InvalidCastException if the workspace
            ' has another type, instead of returning Nothing.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    #End Region

    #Region "Public Properties"

    ''' <summary>
    ''' Read-only text built from Plz and Ort. There is no setter because the value comes from
    ''' Plz_Ort_Compute through the entry's compute delegate and never from storage.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property Plz_Ort As String
        Get
            ' Passes the computed entry, whose _Plz_Ort_ComputeValue delegate calls
            ' Plz_Ort_Compute on this same instance.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Plz_Ort)
        End Get
    End Property

    ''' <summary>
    ''' Key value of the record, held on ImplementationEntity and reached through the get and set
    ''' delegates of the Id entry.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Id As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The Id entry carries _Id_SetImplementationValue, which writes the value to
            ' ImplementationEntity.Id, and _Id_ComputeIsReadOnly, which answers False for every
            ' entity.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).SetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Byte array kept on ImplementationEntity. The Advanced editor-browsable state hides it from
    ''' ordinary member lists, but it stays public and settable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property RowVersion As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' Goes through the RowVersion entry, whose set delegate stores the array on
            ' ImplementationEntity.RowVersion.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).SetValue(Me, ZipCode.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Postal code text. Changing it also changes what Plz_Ort yields, because the compute step
    ''' reads this property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Plz As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Plz)
        End Get
        Set(ByVal value As String)
            ' Writes through SetValue with the Plz entry, whose _Plz_SetImplementationValue stores
            ' the value on ImplementationEntity.Plz.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).SetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Plz, value)
        End Set
    End Property

    ''' <summary>
    ''' Place text stored on ImplementationEntity. Together with Plz it is the whole input of the
    ''' Plz_Ort computation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Ort As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Ort)
        End Get
        Set(ByVal value As String)
            ' Goes through the Ort entry, whose set delegate writes ImplementationEntity.Ort.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).SetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Ort, value)
        End Set
    End Property

    ''' <summary>
    ''' Related Patient rows under the PlzOrt entry, returned as an EntityCollection. e_PlzOrt and
    ''' Ag_PlzOrt also hold Patient rows, but each has its own entry and storage field, so the three
    ''' collections are kept apart.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property PlzOrt As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Same entry as PlzOrt, but it goes through GetQuery and returns an IDataServiceQueryable that
    ''' can be composed further instead of a collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property PlzOrtQuery As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetQuery(Me, ZipCode.DetailsClass.PropertySetProperties.PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Second Patient collection, backed by the e_PlzOrt entry and the _e_PlzOrt field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property e_PlzOrt As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.e_PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Query form of e_PlzOrt, built from the same entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property e_PlzOrtQuery As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetQuery(Me, ZipCode.DetailsClass.PropertySetProperties.e_PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Third Patient collection, backed by the Ag_PlzOrt entry and the _Ag_PlzOrt field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property Ag_PlzOrt As Microsoft.LightSwitch.Framework.EntityCollection(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.Ag_PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Query form of Ag_PlzOrt, built from the same entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property Ag_PlzOrtQuery As Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetQuery(Me, ZipCode.DetailsClass.PropertySetProperties.Ag_PlzOrt)
        End Get
    End Property

    ''' <summary>
    ''' Related Garant rows, returned as an EntityCollection through the ZipCodeGarant entry.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property ZipCodeGarant As Microsoft.LightSwitch.Framework.EntityCollection(Of Garant)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.ZipCodeGarant)
        End Get
    End Property

    ''' <summary>
    ''' Query form of ZipCodeGarant, built from the same entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ZipCodeGarantQuery As Microsoft.LightSwitch.IDataServiceQueryable(Of Garant)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetQuery(Me, ZipCode.DetailsClass.PropertySetProperties.ZipCodeGarant)
        End Get
    End Property

    ''' <summary>
    ''' Related Mitarbeiter rows, returned as an EntityCollection through the MitarbeiterZipCode
    ''' entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property MitarbeiterZipCode As Microsoft.LightSwitch.Framework.EntityCollection(Of Mitarbeiter)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetValue(Me, ZipCode.DetailsClass.PropertySetProperties.MitarbeiterZipCode)
        End Get
    End Property

    ''' <summary>
    ''' Query form of MitarbeiterZipCode, built from the same entry.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property MitarbeiterZipCodeQuery As Microsoft.LightSwitch.IDataServiceQueryable(Of Mitarbeiter)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).GetQuery(Me, ZipCode.DetailsClass.PropertySetProperties.MitarbeiterZipCode)
        End Get
    End Property

    #End Region

    #Region "Computed Properties"

    ''' <summary>
    ''' Fills the ByRef result that _Plz_Ort_ComputeValue passes in after setting it to Nothing.
    ''' Whatever this method assigns becomes the value of Plz_Ort.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Private Sub Plz_Ort_Compute(ByRef result As String)
        ' With Plz "12345" and Ort "Town" the result is "12345 Town". VB's & treats a Nothing
        ' string as empty, so Plz Nothing and Ort "Town" gives " Town", and when both are Nothing
        ' the result is a single space, never Nothing.
        result = Plz & " " & Ort
    End Sub

    #End Region

    #Region "Details Class"

    ''' <summary>
    ''' Companion of one ZipCode. It owns the storage state for every property and exposes typed
    ''' Commands, Methods and Properties. The shared entries in PropertySetProperties reach its
    ''' fields through their stub delegates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass, ZipCode.DetailsClass.IImplementation, ZipCode.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ZipCode, ZipCode.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ZipCode, ZipCode.DetailsClass))

        ''' <summary>
        ''' Shared entry given three entity-level hooks: build a ZipCode for a set, run after
        ''' creation, and answer whether saving may proceed with validation errors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __ZipCodeEntry As New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ZipCode, ZipCode.DetailsClass).Entry( _
            AddressOf __ZipCode_CreateNew, _
            AddressOf __ZipCode_Created, _
            AddressOf __ZipCode_AllowSaveWithErrors _
        )

        #Region "Generated Property Storage"

        ''' <summary>
        ''' Per-instance state for the computed Plz_Ort, handed out by _Plz_Ort_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Plz_Ort As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String).Data
        ''' <summary>
        ''' State for Id. Each storage Data field here pairs with one EntityStorageProperty entry
        ''' and is handed out by that entry's stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Integer).Data
        ''' <summary>
        ''' State for RowVersion, handed out by _RowVersion_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Byte()).Data
        ''' <summary>
        ''' State for Plz, handed out by _Plz_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Plz As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Data
        ''' <summary>
        ''' State for Ort, handed out by _Ort_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Ort As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Data
        ''' <summary>
        ''' The three Patient collection fields are separate, so PlzOrt, e_PlzOrt and Ag_PlzOrt keep
        ''' independent state even though they share an element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _PlzOrt As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data
        ''' <summary>
        ''' State for the e_PlzOrt collection, handed out by _e_PlzOrt_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_PlzOrt As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data
        ''' <summary>
        ''' State for the Ag_PlzOrt collection, handed out by _Ag_PlzOrt_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Ag_PlzOrt As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data
        ''' <summary>
        ''' State for the Garant collection, handed out by _ZipCodeGarant_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ZipCodeGarant As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Garant).Data
        ''' <summary>
        ''' State for the Mitarbeiter collection, handed out by _MitarbeiterZipCode_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _MitarbeiterZipCode As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Mitarbeiter).Data

        #End Region

        #Region "Entry"

        ''' <summary>
        ''' Shared constructor. It runs once, after the shared field initializers such as
        ''' __ZipCodeEntry and before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()
            ' Reading a shared field of PropertySetProperties forces that class to initialize, so
            ' all of its entries exist in declaration order whenever DetailsClass has been
            ' initialized.
            Dim initializeEntry As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String).Entry = ZipCode.DetailsClass.PropertySetProperties.Plz_Ort
        End Sub

        ''' <summary>
        ''' Factory delegate for __ZipCodeEntry. It uses the set-taking constructor, so the result
        ''' is tied to es and already has its details initialized.
        ''' </summary>
        Private Shared Function __ZipCode_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of ZipCode)) As ZipCode
            Return New ZipCode(es)
        End Function

        ''' <summary>
        ''' Post-creation hook. Its body is empty, so creating a ZipCode runs no further setup here.
        ''' </summary>
        Private Shared Sub __ZipCode_Created(ByVal e As ZipCode)
        End Sub

        ''' <summary>
        ''' Allow-save-with-errors hook for __ZipCodeEntry. It returns False for every entity and
        ''' never looks at e.
        ''' </summary>
        Private Shared Function __ZipCode_AllowSaveWithErrors(ByVal e As ZipCode) As Boolean
            Dim result As Boolean = False
            Return result
        End Function

        #End Region

        ''' <summary>
        ''' Takes no arguments and does nothing, so every storage field starts at its type's default
        ''' value.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base member and returns the same object, typed as the EntityCommandSet for
        ''' ZipCode.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ZipCode, ZipCode.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base member and returns the same object, typed as the EntityMethodSet for
        ''' ZipCode.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ZipCode, ZipCode.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base Properties typed as PropertySet, so callers can reach each property
        ''' object by name, for example Properties.Plz.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As ZipCode.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        #Region "PropertySet"

        ''' <summary>
        ''' Typed view over this entity's properties. Each getter looks up the shared entry in the
        ''' base set and uses TryCast, so a type mismatch yields Nothing instead of an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of ZipCode, ZipCode.DetailsClass)

            ''' <summary>
            ''' Takes no arguments and does nothing; every lookup goes through the base GetItem.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Computed-property object for Plz_Ort, or Nothing if the lookup returns another type.
            ''' </summary>
            Public ReadOnly Property Plz_Ort() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.Plz_Ort), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Storage-property object for Id, cast to the Integer form.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Storage-property object for RowVersion, cast to the Byte() form.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Storage-property object for Plz, cast to the String form.
            ''' </summary>
            Public ReadOnly Property Plz() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.Plz), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Storage-property object for Ort, cast to the String form.
            ''' </summary>
            Public ReadOnly Property Ort() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.Ort), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Collection-property object for the PlzOrt Patient relationship.
            ''' </summary>
            Public ReadOnly Property PlzOrt() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.PlzOrt), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient))
                End Get
            End Property

            ''' <summary>
            ''' Collection-property object for e_PlzOrt, looked up with its own entry rather than
            ''' PlzOrt's.
            ''' </summary>
            Public ReadOnly Property e_PlzOrt() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.e_PlzOrt), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient))
                End Get
            End Property

            ''' <summary>
            ''' Collection-property object for Ag_PlzOrt, looked up with its own entry.
            ''' </summary>
            Public ReadOnly Property Ag_PlzOrt() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.Ag_PlzOrt), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient))
                End Get
            End Property

            ''' <summary>
            ''' Collection-property object for the Garant relationship.
            ''' </summary>
            Public ReadOnly Property ZipCodeGarant() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Garant)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.ZipCodeGarant), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Garant))
                End Get
            End Property

            ''' <summary>
            ''' Collection-property object for the Mitarbeiter relationship.
            ''' </summary>
            Public ReadOnly Property MitarbeiterZipCode() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Mitarbeiter)
                Get
                    Return TryCast(MyBase.GetItem(ZipCode.DetailsClass.PropertySetProperties.MitarbeiterZipCode), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Mitarbeiter))
                End Get
            End Property

        End Class

        #End Region

        #Region "PropertySetProperties"

        ''' <summary>
        ''' Holds one shared entry per property, each giving the property's name and binding the
        ''' shared methods below. It is Friend, and the ZipCode properties pass these entries to
        ''' GetValue, SetValue and GetQuery.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Computed entry with stub, validate and compute delegates only and no get or set of
            ''' implementation values, which matches Plz_Ort having no member in IImplementation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Plz_Ort As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String).Entry( _
                "Plz_Ort", _
                AddressOf _Plz_Ort_Stub, _
                AddressOf _Plz_Ort_Validate, _
                AddressOf _Plz_Ort_ComputeValue _
                )

            ''' <summary>
            ''' Storage entry: the stub reaches _Id, ComputeIsReadOnly answers editability, Validate
            ''' adds results, the get and set delegates move the value to and from
            ''' ImplementationEntity, and OnValueChanged reacts to a change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Integer).Entry( _
                "Id", _
                AddressOf _Id_Stub, _
                AddressOf _Id_ComputeIsReadOnly, _
                AddressOf _Id_Validate, _
                AddressOf _Id_GetImplementationValue, _
                AddressOf _Id_SetImplementationValue, _
                AddressOf _Id_OnValueChanged _
                )

            ''' <summary>
            ''' Same six-delegate storage pattern as Id, bound to the RowVersion methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Byte()).Entry( _
                "RowVersion", _
                AddressOf _RowVersion_Stub, _
                AddressOf _RowVersion_ComputeIsReadOnly, _
                AddressOf _RowVersion_Validate, _
                AddressOf _RowVersion_GetImplementationValue, _
                AddressOf _RowVersion_SetImplementationValue, _
                AddressOf _RowVersion_OnValueChanged _
                )

            ''' <summary>
            ''' Same storage pattern, bound to the Plz methods; its set delegate is where a new
            ''' postal code reaches ImplementationEntity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Plz As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Entry( _
                "Plz", _
                AddressOf _Plz_Stub, _
                AddressOf _Plz_ComputeIsReadOnly, _
                AddressOf _Plz_Validate, _
                AddressOf _Plz_GetImplementationValue, _
                AddressOf _Plz_SetImplementationValue, _
                AddressOf _Plz_OnValueChanged _
                )

            ''' <summary>
            ''' Same storage pattern, bound to the Ort methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Ort As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Entry( _
                "Ort", _
                AddressOf _Ort_Stub, _
                AddressOf _Ort_ComputeIsReadOnly, _
                AddressOf _Ort_Validate, _
                AddressOf _Ort_GetImplementationValue, _
                AddressOf _Ort_SetImplementationValue, _
                AddressOf _Ort_OnValueChanged _
                )

            ''' <summary>
            ''' Collection entry: the stub reaches _PlzOrt, GetReferencedEntities yields the related
            ''' Patient rows through the details, and GetEntityCollection returns the raw collection
            ''' from ImplementationEntity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PlzOrt As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Entry( _
                "PlzOrt", _
                AddressOf _PlzOrt_Stub, _
                AddressOf _PlzOrt_GetReferencedEntities, _
                AddressOf _PlzOrt_GetEntityCollection _
                )

            ''' <summary>
            ''' Collection entry for e_PlzOrt with its own three delegates, so it never shares state
            ''' with PlzOrt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly e_PlzOrt As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Entry( _
                "e_PlzOrt", _
                AddressOf _e_PlzOrt_Stub, _
                AddressOf _e_PlzOrt_GetReferencedEntities, _
                AddressOf _e_PlzOrt_GetEntityCollection _
                )

            ''' <summary>
            ''' Collection entry for Ag_PlzOrt, the third Patient relationship, with its own
            ''' delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Ag_PlzOrt As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Entry( _
                "Ag_PlzOrt", _
                AddressOf _Ag_PlzOrt_Stub, _
                AddressOf _Ag_PlzOrt_GetReferencedEntities, _
                AddressOf _Ag_PlzOrt_GetEntityCollection _
                )

            ''' <summary>
            ''' Collection entry for the Garant rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ZipCodeGarant As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Garant).Entry( _
                "ZipCodeGarant", _
                AddressOf _ZipCodeGarant_Stub, _
                AddressOf _ZipCodeGarant_GetReferencedEntities, _
                AddressOf _ZipCodeGarant_GetEntityCollection _
                )

            ''' <summary>
            ''' Collection entry for the Mitarbeiter rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MitarbeiterZipCode As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Mitarbeiter).Entry( _
                "MitarbeiterZipCode", _
                AddressOf _MitarbeiterZipCode_Stub, _
                AddressOf _MitarbeiterZipCode_GetReferencedEntities, _
                AddressOf _MitarbeiterZipCode_GetEntityCollection _
                )

            ''' <summary>
            ''' Does nothing; every member this class uses for the entries is shared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New()
            End Sub

            #Region "Plz_Ort"

            ''' <summary>
            ''' Shared entries cannot hold per-instance state, so this stub invokes the callback
            ''' with these details, their _Plz_Ort field and the sf argument, which it passes on
            ''' unchanged.
            ''' </summary>
            Private Shared Sub _Plz_Ort_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ZipCode, ZipCode.DetailsClass, String).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._Plz_Ort, sf)
            End Sub

            ''' <summary>
            ''' Adds nothing to In_Results, so Plz_Ort brings no rule of its own at this level.
            ''' </summary>
            Private Shared Sub _Plz_Ort_Validate(ByVal In_Entity As ZipCode, ByVal In_Results As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Sets result to Nothing and lets Plz_Ort_Compute fill it ByRef. Given that method's
            ''' body, the returned text always holds at least the space between Plz and Ort.
            ''' </summary>
            Private Shared Function _Plz_Ort_ComputeValue(ByVal In_Entity As ZipCode) As String
                Dim result As String = Nothing
                In_Entity.Plz_Ort_Compute(result)
                Return result
            End Function

            #End Region

            #Region "Id"

            ''' <summary>
            ''' Invokes the callback with these details and their _Id field, handing sf on as
            ''' received.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Integer).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this entry never marks Id as read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal In_Entity As ZipCode) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to In_Results, so Id has no rule of its own here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal In_Entity As ZipCode, ByVal In_Results As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the key from ImplementationEntity, which this class sees through
            ''' IImplementation.Id.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal In_Details As ZipCode.DetailsClass) As Integer
                Return In_Details.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes the key to ImplementationEntity; this is where a value passed to the Id
            ''' setter is stored.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal In_Details As ZipCode.DetailsClass, ByVal In_Value As Integer)
                In_Details.ImplementationEntity.Id = In_Value
            End Sub

            ''' <summary>
            ''' Body is empty, so changing Id triggers nothing further from this entry.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal In_Entity As ZipCode)
            End Sub

            #End Region

            #Region "RowVersion"

            ''' <summary>
            ''' Invokes the callback with these details and their _RowVersion field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, Byte()).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this entry never marks RowVersion as read-only.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal In_Entity As ZipCode) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to In_Results for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal In_Entity As ZipCode, ByVal In_Results As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the array held by ImplementationEntity.RowVersion.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal In_Details As ZipCode.DetailsClass) As Byte()
                Return In_Details.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the array on ImplementationEntity.RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal In_Details As ZipCode.DetailsClass, ByVal In_Value As Byte())
                In_Details.ImplementationEntity.RowVersion = In_Value
            End Sub

            ''' <summary>
            ''' Body is empty, so a new RowVersion triggers nothing further here.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal In_Entity As ZipCode)
            End Sub

            #End Region

            #Region "Plz"

            ''' <summary>
            ''' Invokes the callback with these details and their _Plz field.
            ''' </summary>
            Private Shared Sub _Plz_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._Plz, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this entry never marks Plz as read-only.
            ''' </summary>
            Private Shared Function _Plz_ComputeIsReadOnly(ByVal In_Entity As ZipCode) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to In_Results, so no format or length rule for Plz is set here.
            ''' </summary>
            Private Shared Sub _Plz_Validate(ByVal In_Entity As ZipCode, ByVal In_Results As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the postal code held by ImplementationEntity.Plz.
            ''' </summary>
            Private Shared Function _Plz_GetImplementationValue(ByVal In_Details As ZipCode.DetailsClass) As String
                Return In_Details.ImplementationEntity.Plz
            End Function

            ''' <summary>
            ''' Stores the postal code on ImplementationEntity.Plz, which later Plz_Ort computations
            ''' read back through the Plz property.
            ''' </summary>
            Private Shared Sub _Plz_SetImplementationValue(ByVal In_Details As ZipCode.DetailsClass, ByVal In_Value As String)
                In_Details.ImplementationEntity.Plz = In_Value
            End Sub

            ''' <summary>
            ''' Body is empty, so changing Plz runs no extra step from this entry.
            ''' </summary>
            Private Shared Sub _Plz_OnValueChanged(ByVal In_Entity As ZipCode)
            End Sub

            #End Region

            #Region "Ort"

            ''' <summary>
            ''' Invokes the callback with these details and their _Ort field.
            ''' </summary>
            Private Shared Sub _Ort_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ZipCode, ZipCode.DetailsClass, String).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._Ort, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this entry never marks Ort as read-only.
            ''' </summary>
            Private Shared Function _Ort_ComputeIsReadOnly(ByVal In_Entity As ZipCode) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to In_Results for Ort.
            ''' </summary>
            Private Shared Sub _Ort_Validate(ByVal In_Entity As ZipCode, ByVal In_Results As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the place text held by ImplementationEntity.Ort.
            ''' </summary>
            Private Shared Function _Ort_GetImplementationValue(ByVal In_Details As ZipCode.DetailsClass) As String
                Return In_Details.ImplementationEntity.Ort
            End Function

            ''' <summary>
            ''' Stores the place text on ImplementationEntity.Ort.
            ''' </summary>
            Private Shared Sub _Ort_SetImplementationValue(ByVal In_Details As ZipCode.DetailsClass, ByVal In_Value As String)
                In_Details.ImplementationEntity.Ort = In_Value
            End Sub

            ''' <summary>
            ''' Body is empty, so changing Ort runs no extra step from this entry.
            ''' </summary>
            Private Shared Sub _Ort_OnValueChanged(ByVal In_Entity As ZipCode)
            End Sub

            #End Region

            #Region "PlzOrt"

            ''' <summary>
            ''' Invokes the callback with these details and their _PlzOrt field.
            ''' </summary>
            Private Shared Sub _PlzOrt_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._PlzOrt, sf)
            End Sub

            ''' <summary>
            ''' Passes the shared PlzOrt entry and this instance's _PlzOrt state to the details'
            ''' GetReferencedEntities, typed for Patient.
            ''' </summary>
            Private Shared Function _PlzOrt_GetReferencedEntities(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                Return In_Details.GetReferencedEntities(Of Patient, Patient.DetailsClass)(PlzOrt, In_Details._PlzOrt)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.PlzOrt as the non-generic IEnumerable declared in
            ''' IImplementation.
            ''' </summary>
            Private Shared Function _PlzOrt_GetEntityCollection(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.IEnumerable
                Return In_Details.ImplementationEntity.PlzOrt
            End Function

            #End Region

            #Region "e_PlzOrt"

            ''' <summary>
            ''' Invokes the callback with these details and their _e_PlzOrt field.
            ''' </summary>
            Private Shared Sub _e_PlzOrt_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._e_PlzOrt, sf)
            End Sub

            ''' <summary>
            ''' Same lookup as for PlzOrt, but with the e_PlzOrt entry and its own state.
            ''' </summary>
            Private Shared Function _e_PlzOrt_GetReferencedEntities(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                Return In_Details.GetReferencedEntities(Of Patient, Patient.DetailsClass)(e_PlzOrt, In_Details._e_PlzOrt)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.e_PlzOrt.
            ''' </summary>
            Private Shared Function _e_PlzOrt_GetEntityCollection(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.IEnumerable
                Return In_Details.ImplementationEntity.e_PlzOrt
            End Function

            #End Region

            #Region "Ag_PlzOrt"

            ''' <summary>
            ''' Invokes the callback with these details and their _Ag_PlzOrt field.
            ''' </summary>
            Private Shared Sub _Ag_PlzOrt_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Patient).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._Ag_PlzOrt, sf)
            End Sub

            ''' <summary>
            ''' Same lookup, with the Ag_PlzOrt entry and its own state.
            ''' </summary>
            Private Shared Function _Ag_PlzOrt_GetReferencedEntities(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.Generic.IEnumerable(Of Patient)
                Return In_Details.GetReferencedEntities(Of Patient, Patient.DetailsClass)(Ag_PlzOrt, In_Details._Ag_PlzOrt)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.Ag_PlzOrt.
            ''' </summary>
            Private Shared Function _Ag_PlzOrt_GetEntityCollection(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.IEnumerable
                Return In_Details.ImplementationEntity.Ag_PlzOrt
            End Function

            #End Region

            #Region "ZipCodeGarant"

            ''' <summary>
            ''' Invokes the callback with these details and their _ZipCodeGarant field.
            ''' </summary>
            Private Shared Sub _ZipCodeGarant_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Garant).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._ZipCodeGarant, sf)
            End Sub

            ''' <summary>
            ''' Same lookup, typed for Garant and its DetailsClass.
            ''' </summary>
            Private Shared Function _ZipCodeGarant_GetReferencedEntities(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.Generic.IEnumerable(Of Garant)
                Return In_Details.GetReferencedEntities(Of Garant, Garant.DetailsClass)(ZipCodeGarant, In_Details._ZipCodeGarant)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.ZipCodeGarant.
            ''' </summary>
            Private Shared Function _ZipCodeGarant_GetEntityCollection(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.IEnumerable
                Return In_Details.ImplementationEntity.ZipCodeGarant
            End Function

            #End Region

            #Region "MitarbeiterZipCode"

            ''' <summary>
            ''' Invokes the callback with these details and their _MitarbeiterZipCode field.
            ''' </summary>
            Private Shared Sub _MitarbeiterZipCode_Stub(ByVal In_Callback As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ZipCode.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ZipCode, ZipCode.DetailsClass, Mitarbeiter).Data), ByVal In_Details As ZipCode.DetailsClass, ByVal sf As Object)
                In_Callback.Invoke(In_Details, In_Details._MitarbeiterZipCode, sf)
            End Sub

            ''' <summary>
            ''' Same lookup, typed for Mitarbeiter and its DetailsClass.
            ''' </summary>
            Private Shared Function _MitarbeiterZipCode_GetReferencedEntities(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.Generic.IEnumerable(Of Mitarbeiter)
                Return In_Details.GetReferencedEntities(Of Mitarbeiter, Mitarbeiter.DetailsClass)(MitarbeiterZipCode, In_Details._MitarbeiterZipCode)
            End Function

            ''' <summary>
            ''' Returns ImplementationEntity.MitarbeiterZipCode.
            ''' </summary>
            Private Shared Function _MitarbeiterZipCode_GetEntityCollection(ByVal In_Details As ZipCode.DetailsClass) As System.Collections.IEnumerable
                Return In_Details.ImplementationEntity.MitarbeiterZipCode
            End Function

            #End Region

        End Class

        #End Region

        #Region "IImplementation"

        ''' <summary>
        ''' Members the backing object must provide for the get, set and collection delegates above:
        ''' four read-write values and five read-only collections. Plz_Ort is absent because it is
        ''' computed from Plz and Ort.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read and written by _Id_GetImplementationValue and _Id_SetImplementationValue.
            ''' </summary>
            Property Id As Integer

            Property RowVersion As Byte()

            ''' <summary>
            ''' Read and written by the Plz delegates; it is the source of the first part of
            ''' Plz_Ort.
            ''' </summary>
            Property Plz As String

            ''' <summary>
            ''' Read and written by the Ort delegates; it is the source of the part of Plz_Ort after
            ''' the space.
            ''' </summary>
            Property Ort As String

            ''' <summary>
            ''' Non-generic collection returned by _PlzOrt_GetEntityCollection; the element type is
            ''' only fixed by the entry's Patient type.
            ''' </summary>
            ReadOnly Property PlzOrt As System.Collections.IEnumerable

            ReadOnly Property e_PlzOrt As System.Collections.IEnumerable

            ReadOnly Property Ag_PlzOrt As System.Collections.IEnumerable

            ReadOnly Property ZipCodeGarant As System.Collections.IEnumerable

            ''' <summary>
            ''' Returned by _MitarbeiterZipCode_GetEntityCollection for the Mitarbeiter
            ''' relationship.
            ''' </summary>
            ReadOnly Property MitarbeiterZipCode As System.Collections.IEnumerable

        End Interface

        #End Region

    End Class

    #End Region

End Class
