' Holds one Country record on the client as a data-service entity keyed by Id, with four scalar
' values and five related collections of Patient, Garant and Mitarbeiter records. Each scalar
' setter stores a new value only when it differs from the current one, then calls the inherited
' ___OnPropertyChanged through an OnXChanged hook, and after that raises the public
' PropertyChanged event. Each collection getter first calls EnsureValueInitialized on a lazily
' built EntityRefCollection. That wrapper is given this entity, the property name, a getter for
' the backing DataServiceCollection and a predicate that matches related records against this Id.
' Private IImplementation members route the details interface through the same public properties.
Namespace Implementation
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
 Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("CountrySet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public Class Country
    Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' Key of the entity, as named in DataServiceKeyAttribute; the ownership predicates further
    ''' down compare the foreign-key values of related records against this value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Id() As Integer
        Get
            Return _Id
        End Get
        Set
            ' Object.Equals boxes both integers and compares their values, so assigning the
            ' current value, for example 5 over 5, skips the store and both notifications.
            If (Object.Equals(Id, value) = false) Then
                _Id = value
                ' The base-class hook runs before the public event, so both see the field already
                ' holding the new value.
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Id As Integer
    ''' <summary>
    ''' Forwards the change to the inherited ___OnPropertyChanged; every scalar property here
    ''' follows this same pattern.
    ''' </summary>
    Private Sub OnIdChanged()
        Me.___OnPropertyChanged("Id")
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property RowVersion() As Byte()
        Get
            ' A record that never received a version yields Nothing instead of failing on Clone.
            If (_RowVersion Is Nothing) Then
                Return Nothing
            Else
                ' Array.Clone gives the caller a new array with the same bytes, so writing into
                ' the returned array leaves the stored version unchanged; every read allocates
                ' such a copy, including the read in the setter below.
                Return CType(_RowVersion.Clone,Byte())
            End If
        End Get
        Set
            ' The comparison is by content, so an array equal to the stored version is not
            ' treated as a change.
            If (StructuralComparisons.StructuralEqualityComparer.Equals(RowVersion, value) = false) Then
                ' The incoming array itself is kept, not a copy, so a caller that later changes
                ' its own array also changes the stored version.
                _RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _RowVersion() As Byte
    Private Sub OnRowVersionChanged()
        Me.___OnPropertyChanged("RowVersion")
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set
            ' A string comparison through Object.Equals is ordinal and case-sensitive, so
            ' replacing a code with one that differs only in letter case counts as a change;
            ' Nothing over Nothing does not.
            If (Object.Equals(Code, value) = false) Then
                _Code = value
                Me.OnCodeChanged
                Me.OnPropertyChanged("Code")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Code As String
    Private Sub OnCodeChanged()
        Me.___OnPropertyChanged("Code")
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Bezeichnung() As String
        Get
            Return _Bezeichnung
        End Get
        Set
            ' Same rule as Code: a value that is equal by ordinal comparison, or Nothing over
            ' Nothing, is ignored and raises no event.
            If (Object.Equals(Bezeichnung, value) = false) Then
                _Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Bezeichnung As String
    Private Sub OnBezeichnungChanged()
        Me.___OnPropertyChanged("Bezeichnung")
    End Sub
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Related Patient records whose Patient_Country matches this Id; see __Container_IsLandOwned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Land() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            ' Goes through the lazily created __Land wrapper, so EnsureValueInitialized is called
            ' before the backing collection is handed out.
            Me.__Land.EnsureValueInitialized
            Return _Land
        End Get
        Set
            ' Unlike the scalar setters, this has no equality check and no ___OnPropertyChanged
            ' call, so every assignment raises PropertyChanged, even one that assigns the same
            ' collection again.
            _Land = value
            Me.OnPropertyChanged("Land")
        End Set
    End Property
    ''' <summary>
    ''' Built with no DataServiceContext and with TrackingMode.None, so the collection does not
    ''' report its own additions or removals to a context; the other four backing collections are
    ''' built the same way.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Land As New Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    ''' <summary>
    ''' Second Patient relation, matched on Patient_Country1 instead of Patient_Country; get and set
    ''' follow the same steps as Land.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property e_Land() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            Me.__e_Land.EnsureValueInitialized
            Return _e_Land
        End Get
        Set
            _e_Land = value
            Me.OnPropertyChanged("e_Land")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _e_Land As New Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    ''' <summary>
    ''' Third Patient relation, matched on Patient_Country2, with the same get and set steps.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ag_Land() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            Me.__ag_Land.EnsureValueInitialized
            Return _ag_Land
        End Get
        Set
            _ag_Land = value
            Me.OnPropertyChanged("ag_Land")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ag_Land As New Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    ''' <summary>
    ''' Garant records matched on Garant_Country.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CountryGarant() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Garant)
        Get
            Me.__CountryGarant.EnsureValueInitialized
            Return _CountryGarant
        End Get
        Set
            _CountryGarant = value
            Me.OnPropertyChanged("CountryGarant")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CountryGarant As New Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Garant)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    ''' <summary>
    ''' Mitarbeiter records matched on Mitarbeiter_Country.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MitarbeiterCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
        Get
            Me.__MitarbeiterCollection.EnsureValueInitialized
            Return _MitarbeiterCollection
        End Get
        Set
            _MitarbeiterCollection = value
            Me.OnPropertyChanged("MitarbeiterCollection")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MitarbeiterCollection As New Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    #End Region
    
    ''' <summary>
    ''' Builds a Country through the public setters, so each argument passes the usual equality
    ''' check. On a fresh instance an ID of 0 or a Nothing code equals the default value, leaves the
    ''' field untouched and raises no event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateCountry(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal code As String, ByVal bezeichnung As String) As Country
        Dim country As Country = New Country()
        country.Id = ID
        ' The caller's array is stored as is, as the RowVersion setter does for any assignment.
        country.RowVersion = rowVersion
        country.Code = code
        country.Bezeichnung = bezeichnung
        Return country
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged with the given name; the setters pass their own property name, for
    ''' example "Code".
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
        ' event; it stays Nothing until a handler is attached, and while it is Nothing no event
        ' arguments are built.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
    
    ''' <summary>
    ''' The explicit interface members are private and only forward to the public properties, so
    ''' changes made through IImplementation go through the same equality checks and notifications.
    ''' </summary>
    Private Property IImplementation_Id As Integer Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set(value As Integer)
            Me.Id = value
        End Set
    End Property
    
    ''' <summary>
    ''' Through the interface, RowVersion still hands out copies on get and stores the caller's
    ''' array on set.
    ''' </summary>
    Private Property IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(value As Byte())
            Me.RowVersion = value
        End Set
    End Property
    
    Private Property IImplementation_Code As String Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.Code
        Get
            Return Me.Code
        End Get
        Set(value As String)
            Me.Code = value
        End Set
    End Property
    
    Private Property IImplementation_Bezeichnung As String Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(value As String)
            Me.Bezeichnung = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposed as a read-only, non-generic IEnumerable; reading it goes through Land, so
    ''' EnsureValueInitialized is called first.
    ''' </summary>
    Private ReadOnly Property IImplementation_Land As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.Land
        Get
            Return Me.Land
        End Get
    End Property
    
    Private ReadOnly Property IImplementation_e_Land As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.e_Land
        Get
            Return Me.e_Land
        End Get
    End Property
    
    Private ReadOnly Property IImplementation_ag_Land As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.ag_Land
        Get
            Return Me.ag_Land
        End Get
    End Property
    
    Private ReadOnly Property IImplementation_CountryGarant As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.CountryGarant
        Get
            Return Me.CountryGarant
        End Get
    End Property
    
    Private ReadOnly Property IImplementation_MitarbeiterCollection As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Country.DetailsClass.IImplementation.MitarbeiterCollection
        Get
            Return Me.MitarbeiterCollection
        End Get
    End Property
    
    ''' <summary>
    ''' Cached wrapper; it stays Nothing until __Land is first read.
    ''' </summary>
    Private ___Land As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
    Friend ReadOnly Property __Land() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            ' Created once on first access and reused afterwards. Two delegates are handed to the
            ' wrapper: one returns _Land, and the other tells whether a given Patient belongs to
            ' this Country.
            If (Me.___Land Is Nothing) Then
                Me.___Land = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Me, "Land",  _
                    AddressOf Me.__Container_GetLand,  _
                    AddressOf Me.__Container_IsLandOwned)
            End If
            Return Me.___Land
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the backing field directly rather than going through the Land getter, so it does not
    ''' call EnsureValueInitialized.
    ''' </summary>
    Private Function __Container_GetLand() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Return Me._Land
    End Function
    
    ''' <summary>
    ''' True when the Patient's Patient_Country equals this Id through Object.Equals, which also
    ''' requires the same boxed type; for example, 12 against an Id of 12 gives True and 13 gives
    ''' False.
    ''' </summary>
    Private Function __Container_IsLandOwned(ByVal e As Global.LightSwitchApplication.Implementation.Patient) As Boolean
        Return (Object.Equals(e.Patient_Country, Me.Id) = true)
    End Function
    
    Private ___e_Land As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
    Friend ReadOnly Property __e_Land() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            If (Me.___e_Land Is Nothing) Then
                ' The name string passed in matches the public property, here e_Land, as it does
                ' for each of the other wrappers.
                Me.___e_Land = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Me, "e_Land",  _
                    AddressOf Me.__Container_Gete_Land,  _
                    AddressOf Me.__Container_Ise_LandOwned)
            End If
            Return Me.___e_Land
        End Get
    End Property
    
    Private Function __Container_Gete_Land() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Return Me._e_Land
    End Function
    
    ''' <summary>
    ''' Same test as for Land but on Patient_Country1, so one Patient can belong to different
    ''' Country records through each of its three compared properties.
    ''' </summary>
    Private Function __Container_Ise_LandOwned(ByVal e As Global.LightSwitchApplication.Implementation.Patient) As Boolean
        Return (Object.Equals(e.Patient_Country1, Me.Id) = true)
    End Function
    
    Private ___ag_Land As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
    Friend ReadOnly Property __ag_Land() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Get
            If (Me.___ag_Land Is Nothing) Then
                Me.___ag_Land = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Patient)(Me, "ag_Land",  _
                    AddressOf Me.__Container_Getag_Land,  _
                    AddressOf Me.__Container_Isag_LandOwned)
            End If
            Return Me.___ag_Land
        End Get
    End Property
    
    Private Function __Container_Getag_Land() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Patient)
        Return Me._ag_Land
    End Function
    
    ''' <summary>
    ''' Tests Patient_Country2 against this Id.
    ''' </summary>
    Private Function __Container_Isag_LandOwned(ByVal e As Global.LightSwitchApplication.Implementation.Patient) As Boolean
        Return (Object.Equals(e.Patient_Country2, Me.Id) = true)
    End Function
    
    Private ___CountryGarant As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Garant)
    Friend ReadOnly Property __CountryGarant() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Garant)
        Get
            If (Me.___CountryGarant Is Nothing) Then
                Me.___CountryGarant = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Garant)(Me, "CountryGarant",  _
                    AddressOf Me.__Container_GetCountryGarant,  _
                    AddressOf Me.__Container_IsCountryGarantOwned)
            End If
            Return Me.___CountryGarant
        End Get
    End Property
    
    Private Function __Container_GetCountryGarant() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Garant)
        Return Me._CountryGarant
    End Function
    
    ''' <summary>
    ''' Tests a Garant's Garant_Country against this Id.
    ''' </summary>
    Private Function __Container_IsCountryGarantOwned(ByVal e As Global.LightSwitchApplication.Implementation.Garant) As Boolean
        Return (Object.Equals(e.Garant_Country, Me.Id) = true)
    End Function
    
    Private ___MitarbeiterCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
    Friend ReadOnly Property __MitarbeiterCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
        Get
            If (Me.___MitarbeiterCollection Is Nothing) Then
                Me.___MitarbeiterCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)(Me, "MitarbeiterCollection",  _
                    AddressOf Me.__Container_GetMitarbeiterCollection,  _
                    AddressOf Me.__Container_IsMitarbeiterCollectionOwned)
            End If
            Return Me.___MitarbeiterCollection
        End Get
    End Property
    
    Private Function __Container_GetMitarbeiterCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
        Return Me._MitarbeiterCollection
    End Function
    
    ''' <summary>
    ''' Tests a Mitarbeiter's Mitarbeiter_Country against this Id.
    ''' </summary>
    Private Function __Container_IsMitarbeiterCollectionOwned(ByVal e As Global.LightSwitchApplication.Implementation.Mitarbeiter) As Boolean
        Return (Object.Equals(e.Mitarbeiter_Country, Me.Id) = true)
    End Function
End Class
End Namespace
