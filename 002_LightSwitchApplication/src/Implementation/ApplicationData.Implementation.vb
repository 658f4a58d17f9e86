' Defines the client-side ReOffKopf entity for a LightSwitch data service: private fields hold
' scalar values, integer foreign keys and cached related entities, and public properties expose
' them. Every scalar setter returns early on an unchanged value; otherwise it stores the new
' value, calls ___OnPropertyChanged through a matching On...Changed method, and then raises the
' class's own PropertyChanged event. Each navigation property has a lazily created EntityRef. That
' EntityRef finds the related entity by comparing its Id with the current foreign key. The
' navigation setter keeps the key, the cached reference and the related entity's back-collection
' in step. Private members implement DetailsClass.IImplementation by forwarding to the public
' properties, so both access paths run the same checks and notifications.
Namespace Implementation
    
    '''<summary>
    '''The 'ReOffKopf' entity.
    '''</summary>
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     Global.System.Data.Services.Common.EntitySetAttribute("ReOffKopfSet"),  _
     Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class ReOffKopf
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation
        
        ''' <summary>
        ''' Entity key value; the DataServiceKey attribute on the class names Id as the key, and
        ''' CreateReOffKopf always sets it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' Byte array behind RowVersion. The property getter returns a clone, never this array, and
        ''' the setter compares byte by byte before storing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        
        ''' <summary>
        ''' Nullable, so an entity can exist with no RG_ID; CreateReOffKopf leaves it without a
        ''' value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RG_ID As Global.System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RechOff As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Rechnung_An As Integer
        
        ''' <summary>
        ''' Non-nullable date. It holds the Date default (January 1 of year 1) until CreateReOffKopf
        ''' or the setter assigns it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Behandlung_von As Date
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Behandlung_bis As Date
        
        ''' <summary>
        ''' Three-state flag (True, False, no value); left without a value by CreateReOffKopf.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Rechnung_abgeschlossen As Global.System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' May be Nothing; the setter treats Nothing and an empty string as different values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Vers_Nummer As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Unfalldatum As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable Decimal; compared by numeric value in its setter, not by scale.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Wert As Global.System.Nullable(Of Decimal)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Anzahlung As Global.System.Nullable(Of Decimal)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Typ As String
        
        ''' <summary>
        ''' Foreign key for Patient. The Patient setter rewrites it when a host is present, and the
        ''' predicate built in __Patient reads it to pick the matching Patient.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_Patient As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_ModusTarif As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_MWST As Integer
        
        ''' <summary>
        ''' Nullable foreign key for Garant. An empty value means no Garant, and it is kept apart
        ''' from an Id of 0.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_Garant As Global.System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_Zahlungskonditionen As Integer
        
        ''' <summary>
        ''' Nullable foreign key for Numbers. Like ReOffKopf_Garant, it is cleared to an empty
        ''' Nullable rather than 0.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf_Numbers As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Cached Patient reference. It is read and written by the Patient property and by the
        ''' getter and setter delegates handed to the __Patient EntityRef.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Patient As LightSwitchApplication.Implementation.Patient
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModusTarif As LightSwitchApplication.Implementation.ModusTarif
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWST As LightSwitchApplication.Implementation.MWST
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Garant As LightSwitchApplication.Implementation.Garant
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Zahlungskonditionen As LightSwitchApplication.Implementation.Zahlungskonditionen
        
        ''' <summary>
        ''' Starts as an empty DataServiceCollection built from Nothing with TrackingMode.None, so
        ''' the collection does no automatic change tracking of its own. It is non-Nothing from
        ''' construction until the ReOffPosCollection setter replaces it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPosCollection As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.ReOffPos) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.ReOffPos)(CType(Nothing,Global.System.Collections.Generic.IEnumerable(Of LightSwitchApplication.Implementation.ReOffPos)),Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Numbers As LightSwitchApplication.Implementation.Numbers
        
        ''' <summary>
        ''' Lazily created EntityRef for Patient; it stays Nothing until __Patient is first read,
        ''' and from then on that one instance is reused.
        ''' </summary>
        Private ___Patient As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Patient)
        
        Private ___ModusTarif As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.ModusTarif)
        
        Private ___MWST As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)
        
        Private ___Garant As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Garant)
        
        Private ___Zahlungskonditionen As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Zahlungskonditionen)
        
        ''' <summary>
        ''' Lazily created EntityRefCollection for the child ReOffPos items, built on first read of
        ''' __ReOffPosCollection.
        ''' </summary>
        Private ___ReOffPosCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.ReOffPos)
        
        Private ___Numbers As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Numbers)
        
        ''' <summary>
        ''' Builds an entity with the key, RowVersion, every non-nullable scalar and the four
        ''' required foreign keys filled in. RG_ID, Rechnung_abgeschlossen, Vers_Nummer,
        ''' Unfalldatum, Tp_Wert, Anzahlung, Typ, ReOffKopf_Garant and ReOffKopf_Numbers keep their
        ''' defaults. Values go through the public setters, so a value equal to the default is
        ''' skipped. For example, rechOff = 0 matches the initial field and raises nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateReOffKopf(ID As Integer, rowVersion As Byte(), rechOff As Integer, rechnung_An As Integer, behandlung_von As Date, behandlung_bis As Date, reOffKopf_Patient As Integer, reOffKopf_ModusTarif As Integer, reOffKopf_MWST As Integer, reOffKopf_Zahlungskonditionen As Integer) As  LightSwitchApplication.Implementation.ReOffKopf
            Dim reOffKopf As LightSwitchApplication.Implementation.ReOffKopf = New  LightSwitchApplication.Implementation.ReOffKopf()
            reOffKopf.Id = ID
            ' StructuralEqualityComparer treats Nothing as equal to Nothing, so passing Nothing
            ' here leaves the field Nothing and raises no notification.
            reOffKopf.RowVersion = rowVersion
            reOffKopf.RechOff = rechOff
            reOffKopf.Rechnung_An = rechnung_An
            reOffKopf.Behandlung_von = behandlung_von
            reOffKopf.Behandlung_bis = behandlung_bis
            ' Only the integer keys are assigned; no navigation property is set, so Patient and
            ' the other references are later resolved through their EntityRefs by matching these
            ' keys.
            reOffKopf.ReOffKopf_Patient = reOffKopf_Patient
            reOffKopf.ReOffKopf_ModusTarif = reOffKopf_ModusTarif
            reOffKopf.ReOffKopf_MWST = reOffKopf_MWST
            reOffKopf.ReOffKopf_Zahlungskonditionen = reOffKopf_Zahlungskonditionen
            ' The returned entity has no ___Host assigned here, so later navigation assignments on
            ' it leave the keys set above untouched until a host exists.
            Return reOffKopf
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals boxes both Integers and compares their values, so assigning the
                ' current Id again returns before any notification; the same early return guards
                ' every scalar setter below.
                If Object.Equals(Me.Id, value)Then
                    Return
                End If
                
                Me._Id = value
                ' The ___OnPropertyChanged path runs before the public PropertyChanged event on
                ' the next line; every scalar setter keeps this order.
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' A Nothing field is returned as Nothing instead of being cloned, which would fail
                ' on a null reference.
                If (Not (Me._RowVersion) Is Nothing)Then
                    ' Clone gives the caller a separate array, so writing into the returned bytes
                    ' cannot change the stored version.
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' Compares contents, not references: a stored {1, 2} and a new array {1, 2} count
                ' as equal and nothing is raised. Me.RowVersion is itself a clone, so the
                ' comparison never touches the field directly.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value)Then
                    Return
                End If
                
                ' Stores the array passed in; later reads still hand out copies through the
                ' getter.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RG_ID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._RG_ID
            End Get
            Set
                ' A Nullable with no value boxes to Nothing. Clearing an already empty RG_ID is
                ' therefore a no-op, while going from 5 to no value counts as a change.
                If Object.Equals(Me.RG_ID, value)Then
                    Return
                End If
                
                Me._RG_ID = value
                Me.OnRG_IDChanged
                Me.OnPropertyChanged("RG_ID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RechOff() As Integer
            Get
                Return Me._RechOff
            End Get
            Set
                ' RechOff is non-nullable, so it can never be cleared; 0 is an ordinary value and
                ' equals the initial field.
                If Object.Equals(Me.RechOff, value)Then
                    Return
                End If
                
                Me._RechOff = value
                Me.OnRechOffChanged
                Me.OnPropertyChanged("RechOff")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Rechnung_An() As Integer
            Get
                Return Me._Rechnung_An
            End Get
            Set
                If Object.Equals(Me.Rechnung_An, value)Then
                    Return
                End If
                
                Me._Rechnung_An = value
                Me.OnRechnung_AnChanged
                Me.OnPropertyChanged("Rechnung_An")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Behandlung_von() As Date
            Get
                Return Me._Behandlung_von
            End Get
            Set
                ' Date equality compares ticks only, so two dates with the same ticks but a
                ' different DateTimeKind count as equal and raise no notification.
                If Object.Equals(Me.Behandlung_von, value)Then
                    Return
                End If
                
                Me._Behandlung_von = value
                Me.OnBehandlung_vonChanged
                Me.OnPropertyChanged("Behandlung_von")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Behandlung_bis() As Date
            Get
                Return Me._Behandlung_bis
            End Get
            Set
                ' Behandlung_von and Behandlung_bis are set independently; no code here checks
                ' their order against each other.
                If Object.Equals(Me.Behandlung_bis, value)Then
                    Return
                End If
                
                Me._Behandlung_bis = value
                Me.OnBehandlung_bisChanged
                Me.OnPropertyChanged("Behandlung_bis")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Rechnung_abgeschlossen() As Global.System.Nullable(Of Boolean)
            Get
                Return Me._Rechnung_abgeschlossen
            End Get
            Set
                ' Each move among True, False and no value is a change; only assigning the same
                ' state returns early.
                If Object.Equals(Me.Rechnung_abgeschlossen, value)Then
                    Return
                End If
                
                Me._Rechnung_abgeschlossen = value
                Me.OnRechnung_abgeschlossenChanged
                Me.OnPropertyChanged("Rechnung_abgeschlossen")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Vers_Nummer() As String
            Get
                Return Me._Vers_Nummer
            End Get
            Set
                ' String equality here is ordinal and case-sensitive, and Nothing differs from an
                ' empty string. Replacing Nothing with "" therefore stores the empty string and
                ' notifies.
                If Object.Equals(Me.Vers_Nummer, value)Then
                    Return
                End If
                
                Me._Vers_Nummer = value
                Me.OnVers_NummerChanged
                Me.OnPropertyChanged("Vers_Nummer")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Unfalldatum() As Global.System.Nullable(Of Date)
            Get
                Return Me._Unfalldatum
            End Get
            Set
                ' Nullable Date: an empty Unfalldatum equals only another empty value, and a set
                ' date compares by ticks as in Behandlung_von.
                If Object.Equals(Me.Unfalldatum, value)Then
                    Return
                End If
                
                Me._Unfalldatum = value
                Me.OnUnfalldatumChanged
                Me.OnPropertyChanged("Unfalldatum")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Wert() As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Tp_Wert
            End Get
            Set
                ' Decimal equality compares numeric value. With 1.0 stored, assigning 1.00 counts
                ' as equal, leaves the stored 1.0 in place and notifies nobody.
                If Object.Equals(Me.Tp_Wert, value)Then
                    Return
                End If
                
                Me._Tp_Wert = value
                Me.OnTp_WertChanged
                Me.OnPropertyChanged("Tp_Wert")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Anzahlung() As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Anzahlung
            End Get
            Set
                ' Same Nullable Decimal rule as Tp_Wert: empty equals only empty, and numeric
                ' equality ignores trailing zeros.
                If Object.Equals(Me.Anzahlung, value)Then
                    Return
                End If
                
                Me._Anzahlung = value
                Me.OnAnzahlungChanged
                Me.OnPropertyChanged("Anzahlung")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Typ() As String
            Get
                Return Me._Typ
            End Get
            Set
                ' Typ follows the Vers_Nummer string rules: case-sensitive, and Nothing is not
                ' equal to an empty string.
                If Object.Equals(Me.Typ, value)Then
                    Return
                End If
                
                Me._Typ = value
                Me.OnTypChanged
                Me.OnPropertyChanged("Typ")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_Patient() As Integer
            Get
                Return Me._ReOffKopf_Patient
            End Get
            Set
                ' This key can be set directly or indirectly through the Patient setter. Either
                ' way the check here stops repeated notifications when the Id is unchanged.
                If Object.Equals(Me.ReOffKopf_Patient, value)Then
                    Return
                End If
                
                Me._ReOffKopf_Patient = value
                ' OnReOffKopf_PatientChanged also announces Patient, because a new key can make
                ' __Patient resolve to a different entity.
                Me.OnReOffKopf_PatientChanged
                Me.OnPropertyChanged("ReOffKopf_Patient")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_ModusTarif() As Integer
            Get
                Return Me._ReOffKopf_ModusTarif
            End Get
            Set
                If Object.Equals(Me.ReOffKopf_ModusTarif, value)Then
                    Return
                End If
                
                Me._ReOffKopf_ModusTarif = value
                Me.OnReOffKopf_ModusTarifChanged
                Me.OnPropertyChanged("ReOffKopf_ModusTarif")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_MWST() As Integer
            Get
                Return Me._ReOffKopf_MWST
            End Get
            Set
                If Object.Equals(Me.ReOffKopf_MWST, value)Then
                    Return
                End If
                
                Me._ReOffKopf_MWST = value
                Me.OnReOffKopf_MWSTChanged
                Me.OnPropertyChanged("ReOffKopf_MWST")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_Garant() As Global.System.Nullable(Of Integer)
            Get
                Return Me._ReOffKopf_Garant
            End Get
            Set
                ' Nullable key: an empty value and an Id of 0 are different, so moving from no
                ' Garant to Id 0 is a change.
                If Object.Equals(Me.ReOffKopf_Garant, value)Then
                    Return
                End If
                
                Me._ReOffKopf_Garant = value
                Me.OnReOffKopf_GarantChanged
                Me.OnPropertyChanged("ReOffKopf_Garant")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_Zahlungskonditionen() As Integer
            Get
                Return Me._ReOffKopf_Zahlungskonditionen
            End Get
            Set
                If Object.Equals(Me.ReOffKopf_Zahlungskonditionen, value)Then
                    Return
                End If
                
                Me._ReOffKopf_Zahlungskonditionen = value
                Me.OnReOffKopf_ZahlungskonditionenChanged
                Me.OnPropertyChanged("ReOffKopf_Zahlungskonditionen")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf_Numbers() As Global.System.Nullable(Of Integer)
            Get
                Return Me._ReOffKopf_Numbers
            End Get
            Set
                If Object.Equals(Me.ReOffKopf_Numbers, value)Then
                    Return
                End If
                
                Me._ReOffKopf_Numbers = value
                Me.OnReOffKopf_NumbersChanged
                Me.OnPropertyChanged("ReOffKopf_Numbers")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Patient() As LightSwitchApplication.Implementation.Patient
            Get
                ' EnsureValueInitialized runs on every read, before _Patient is returned. The
                ' EntityRef reaches that same field through the delegates given in __Patient.
                Me.__Patient.EnsureValueInitialized
                Return Me._Patient
            End Get
            Set
                ' Reads through the property rather than the field, so the EntityRef is
                ' initialized before the comparison.
                Dim previousValue As LightSwitchApplication.Implementation.Patient = Me.Patient
                ' Uses reference identity, not Id equality: a different instance with the same Id
                ' passes this check and is processed as a change.
                If (previousValue Is value)Then
                    Return
                End If
                
                ' Detaches the old Patient first. The field is cleared, the EntityRef is told, and
                ' this entity is removed from the old Patient's ReOffKopfCollection, so the old
                ' side stops listing it before the new one is attached.
                If (Not (previousValue) Is Nothing)Then
                    Me._Patient = Nothing
                    Me.__Patient.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                ' The key is rewritten only while ___Host is set; without a host,
                ' ReOffKopf_Patient keeps its value and only the object reference changes. With a
                ' host, assigning a Patient whose Id is 42 sets the key to 42, and assigning
                ' Nothing sets it to 0.
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_Patient = value.Id
                    Else
                        Me.ReOffKopf_Patient = 0
                    End If
                End If
                
                ' Attaches the new reference: store it, notify the EntityRef, then add this entity
                ' through the related Patient's Friend __ReOffKopfCollection wrapper.
                Me._Patient = value
                Me.__Patient.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                ' When the key changed above, OnReOffKopf_PatientChanged has already announced
                ' Patient through ___OnPropertyChanged, so that path can see Patient twice in one
                ' assignment.
                Me.___OnPropertyChanged("Patient")
                Me.OnPropertyChanged("Patient")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModusTarif() As LightSwitchApplication.Implementation.ModusTarif
            Get
                Me.__ModusTarif.EnsureValueInitialized
                Return Me._ModusTarif
            End Get
            Set
                ' Same sequence as Patient: detach from the previous ModusTarif, rewrite the key
                ' only when a host exists, attach to the new ModusTarif, then notify on both
                ' paths.
                Dim previousValue As LightSwitchApplication.Implementation.ModusTarif = Me.ModusTarif
                If (previousValue Is value)Then
                    Return
                End If
                
                If (Not (previousValue) Is Nothing)Then
                    Me._ModusTarif = Nothing
                    Me.__ModusTarif.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_ModusTarif = value.Id
                    Else
                        ' ReOffKopf_ModusTarif is a non-nullable Integer, so a cleared reference
                        ' is recorded as key 0.
                        Me.ReOffKopf_ModusTarif = 0
                    End If
                End If
                
                Me._ModusTarif = value
                Me.__ModusTarif.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("ModusTarif")
                Me.OnPropertyChanged("ModusTarif")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWST() As LightSwitchApplication.Implementation.MWST
            Get
                Me.__MWST.EnsureValueInitialized
                Return Me._MWST
            End Get
            Set
                ' MWST follows the Patient sequence exactly. Its key becomes value.Id with a host,
                ' or 0 when the reference is cleared.
                Dim previousValue As LightSwitchApplication.Implementation.MWST = Me.MWST
                If (previousValue Is value)Then
                    Return
                End If
                
                If (Not (previousValue) Is Nothing)Then
                    Me._MWST = Nothing
                    Me.__MWST.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_MWST = value.Id
                    Else
                        Me.ReOffKopf_MWST = 0
                    End If
                End If
                
                Me._MWST = value
                Me.__MWST.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("MWST")
                Me.OnPropertyChanged("MWST")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Garant() As LightSwitchApplication.Implementation.Garant
            Get
                Me.__Garant.EnsureValueInitialized
                Return Me._Garant
            End Get
            Set
                Dim previousValue As LightSwitchApplication.Implementation.Garant = Me.Garant
                If (previousValue Is value)Then
                    Return
                End If
                
                If (Not (previousValue) Is Nothing)Then
                    Me._Garant = Nothing
                    Me.__Garant.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_Garant = value.Id
                    Else
                        ' Garant is optional, so clearing it gives ReOffKopf_Garant an empty
                        ' Nullable instead of 0. "No Garant" therefore stays distinct from a
                        ' Garant whose Id is 0.
                        Me.ReOffKopf_Garant = New Global.System.Nullable(Of Integer)()
                    End If
                End If
                
                Me._Garant = value
                Me.__Garant.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("Garant")
                Me.OnPropertyChanged("Garant")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Zahlungskonditionen() As LightSwitchApplication.Implementation.Zahlungskonditionen
            Get
                Me.__Zahlungskonditionen.EnsureValueInitialized
                Return Me._Zahlungskonditionen
            End Get
            Set
                ' Zahlungskonditionen follows the Patient sequence, with a required Integer key
                ' that falls back to 0 on Nothing.
                Dim previousValue As LightSwitchApplication.Implementation.Zahlungskonditionen = Me.Zahlungskonditionen
                If (previousValue Is value)Then
                    Return
                End If
                
                If (Not (previousValue) Is Nothing)Then
                    Me._Zahlungskonditionen = Nothing
                    Me.__Zahlungskonditionen.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_Zahlungskonditionen = value.Id
                    Else
                        Me.ReOffKopf_Zahlungskonditionen = 0
                    End If
                End If
                
                Me._Zahlungskonditionen = value
                Me.__Zahlungskonditionen.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("Zahlungskonditionen")
                Me.OnPropertyChanged("Zahlungskonditionen")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPosCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.ReOffPos)
            Get
                ' The EntityRefCollection is initialized before the DataServiceCollection field is
                ' returned, mirroring the single-reference getters.
                Me.__ReOffPosCollection.EnsureValueInitialized
                Return Me._ReOffPosCollection
            End Get
            Set
                ' Replaces the whole collection without an equality check or detach step. It
                ' raises only the public PropertyChanged event, not ___OnPropertyChanged, unlike
                ' the reference setters.
                Me._ReOffPosCollection = value
                Me.OnPropertyChanged("ReOffPosCollection")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Numbers() As LightSwitchApplication.Implementation.Numbers
            Get
                Me.__Numbers.EnsureValueInitialized
                Return Me._Numbers
            End Get
            Set
                Dim previousValue As LightSwitchApplication.Implementation.Numbers = Me.Numbers
                If (previousValue Is value)Then
                    Return
                End If
                
                If (Not (previousValue) Is Nothing)Then
                    Me._Numbers = Nothing
                    Me.__Numbers.OnValueSet
                    previousValue.ReOffKopfCollection.Remove(Me)
                End If
                If (Not (Me.___Host) Is Nothing)Then
                    If (Not (value) Is Nothing)Then
                        Me.ReOffKopf_Numbers = value.Id
                    Else
                        ' Numbers is optional like Garant; clearing it leaves ReOffKopf_Numbers
                        ' without a value rather than setting 0.
                        Me.ReOffKopf_Numbers = New Global.System.Nullable(Of Integer)()
                    End If
                End If
                
                Me._Numbers = value
                Me.__Numbers.OnValueSet
                If (Not (value) Is Nothing)Then
                    value.__ReOffKopfCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("Numbers")
                Me.OnPropertyChanged("Numbers")
            End Set
        End Property
        
        ''' <summary>
        ''' Event required by INotifyPropertyChanged; raised only through OnPropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Overridable, so a derived class can intercept every public change notification the
        ''' setters raise.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and then nothing is raised.
            If (Not (Me.PropertyChangedEvent) Is Nothing)Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        ''' <summary>
        ''' Announces both the key name and the navigation name, since a changed key can resolve
        ''' Patient to a different entity; the five methods below pair their key and navigation the
        ''' same way.
        ''' </summary>
        Private Sub OnReOffKopf_PatientChanged()
            Me.___OnPropertyChanged("ReOffKopf_Patient")
            Me.___OnPropertyChanged("Patient")
        End Sub
        
        Private Sub OnReOffKopf_ModusTarifChanged()
            Me.___OnPropertyChanged("ReOffKopf_ModusTarif")
            Me.___OnPropertyChanged("ModusTarif")
        End Sub
        
        Private Sub OnReOffKopf_MWSTChanged()
            Me.___OnPropertyChanged("ReOffKopf_MWST")
            Me.___OnPropertyChanged("MWST")
        End Sub
        
        ''' <summary>
        ''' Garant is announced even when the key is cleared to an empty Nullable, since the
        ''' resolved Garant then changes to none.
        ''' </summary>
        Private Sub OnReOffKopf_GarantChanged()
            Me.___OnPropertyChanged("ReOffKopf_Garant")
            Me.___OnPropertyChanged("Garant")
        End Sub
        
        Private Sub OnReOffKopf_ZahlungskonditionenChanged()
            Me.___OnPropertyChanged("ReOffKopf_Zahlungskonditionen")
            Me.___OnPropertyChanged("Zahlungskonditionen")
        End Sub
        
        Private Sub OnReOffKopf_NumbersChanged()
            Me.___OnPropertyChanged("ReOffKopf_Numbers")
            Me.___OnPropertyChanged("Numbers")
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of DetailsClass.IImplementation.Id. It forwards to the public
        ''' Id, so callers using the interface get the same early return and notifications.
        ''' </summary>
        Private Property __Id() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Called only from the Id setter, after the field already holds the new value.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        ''' <summary>
        ''' Forwards both ways to RowVersion, so interface readers also receive a clone and
        ''' interface writers also get the byte-by-byte comparison.
        ''' </summary>
        Private Property __RowVersion() As Byte() Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        ''' <summary>
        ''' Each remaining scalar interface member forwards to its public property in the same way,
        ''' keeping one code path for checks and notifications.
        ''' </summary>
        Private Property __RG_ID() As Global.System.Nullable(Of Integer) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RG_ID
            Get
                Return Me.RG_ID
            End Get
            Set
                Me.RG_ID = value
            End Set
        End Property
        
        Private Sub OnRG_IDChanged()
            Me.___OnPropertyChanged("RG_ID")
        End Sub
        
        Private Property __RechOff() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RechOff
            Get
                Return Me.RechOff
            End Get
            Set
                Me.RechOff = value
            End Set
        End Property
        
        Private Sub OnRechOffChanged()
            Me.___OnPropertyChanged("RechOff")
        End Sub
        
        Private Property __Rechnung_An() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Rechnung_An
            Get
                Return Me.Rechnung_An
            End Get
            Set
                Me.Rechnung_An = value
            End Set
        End Property
        
        Private Sub OnRechnung_AnChanged()
            Me.___OnPropertyChanged("Rechnung_An")
        End Sub
        
        Private Property __Behandlung_von() As Date Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Behandlung_von
            Get
                Return Me.Behandlung_von
            End Get
            Set
                Me.Behandlung_von = value
            End Set
        End Property
        
        Private Sub OnBehandlung_vonChanged()
            Me.___OnPropertyChanged("Behandlung_von")
        End Sub
        
        Private Property __Behandlung_bis() As Date Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Behandlung_bis
            Get
                Return Me.Behandlung_bis
            End Get
            Set
                Me.Behandlung_bis = value
            End Set
        End Property
        
        Private Sub OnBehandlung_bisChanged()
            Me.___OnPropertyChanged("Behandlung_bis")
        End Sub
        
        Private Property __Rechnung_abgeschlossen() As Global.System.Nullable(Of Boolean) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Rechnung_abgeschlossen
            Get
                Return Me.Rechnung_abgeschlossen
            End Get
            Set
                Me.Rechnung_abgeschlossen = value
            End Set
        End Property
        
        Private Sub OnRechnung_abgeschlossenChanged()
            Me.___OnPropertyChanged("Rechnung_abgeschlossen")
        End Sub
        
        Private Property __Vers_Nummer() As String Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Vers_Nummer
            Get
                Return Me.Vers_Nummer
            End Get
            Set
                Me.Vers_Nummer = value
            End Set
        End Property
        
        Private Sub OnVers_NummerChanged()
            Me.___OnPropertyChanged("Vers_Nummer")
        End Sub
        
        Private Property __Unfalldatum() As Global.System.Nullable(Of Date) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Unfalldatum
            Get
                Return Me.Unfalldatum
            End Get
            Set
                Me.Unfalldatum = value
            End Set
        End Property
        
        Private Sub OnUnfalldatumChanged()
            Me.___OnPropertyChanged("Unfalldatum")
        End Sub
        
        Private Property __Tp_Wert() As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Tp_Wert
            Get
                Return Me.Tp_Wert
            End Get
            Set
                Me.Tp_Wert = value
            End Set
        End Property
        
        Private Sub OnTp_WertChanged()
            Me.___OnPropertyChanged("Tp_Wert")
        End Sub
        
        Private Property __Anzahlung() As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Anzahlung
            Get
                Return Me.Anzahlung
            End Get
            Set
                Me.Anzahlung = value
            End Set
        End Property
        
        Private Sub OnAnzahlungChanged()
            Me.___OnPropertyChanged("Anzahlung")
        End Sub
        
        Private Property __Typ() As String Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Typ
            Get
                Return Me.Typ
            End Get
            Set
                Me.Typ = value
            End Set
        End Property
        
        Private Sub OnTypChanged()
            Me.___OnPropertyChanged("Typ")
        End Sub
        
        ''' <summary>
        ''' The interface uses IEntityImplementation, so the getter returns the Patient as that
        ''' interface type.
        ''' </summary>
        Private Property __PatientImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Patient
            Get
                Return Me.Patient
            End Get
            Set
                ' CType turns Nothing into Nothing, which clears Patient. An object that is not a
                ' Patient makes CType throw InvalidCastException before the setter runs.
                Me.Patient = CType(value, LightSwitchApplication.Implementation.Patient)
            End Set
        End Property
        
        Private ReadOnly Property __Patient() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Patient)
            Get
                ' Builds the EntityRef on first access only; later reads return the same instance,
                ' so its state persists across calls.
                If (Me.___Patient Is Nothing)Then
                    ' Arguments are the owner, the navigation name, the key property names it
                    ' depends on, and a predicate matching the Patient whose Id equals
                    ' ReOffKopf_Patient. Delegates to read and write _Patient follow. The
                    ' predicate reads the key on each call, so a later key change is seen without
                    ' rebuilding the EntityRef.
                    Me.___Patient = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Patient)(Me, "Patient", New String() {"ReOffKopf_Patient"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_Patient), Function() Me._Patient, Sub(e) Me._Patient = e)
                End If
                Return Me.___Patient
            End Get
        End Property
        
        Private Property __ModusTarifImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.ModusTarif
            Get
                Return Me.ModusTarif
            End Get
            Set
                ' Same cast rule as Patient: Nothing clears ModusTarif, and an object of another
                ' type throws InvalidCastException.
                Me.ModusTarif = CType(value, LightSwitchApplication.Implementation.ModusTarif)
            End Set
        End Property
        
        Private ReadOnly Property __ModusTarif() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.ModusTarif)
            Get
                If (Me.___ModusTarif Is Nothing)Then
                    Me.___ModusTarif = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.ModusTarif)(Me, "ModusTarif", New String() {"ReOffKopf_ModusTarif"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_ModusTarif), Function() Me._ModusTarif, Sub(e) Me._ModusTarif = e)
                End If
                Return Me.___ModusTarif
            End Get
        End Property
        
        Private Property __MWSTImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set
                Me.MWST = CType(value, LightSwitchApplication.Implementation.MWST)
            End Set
        End Property
        
        Private ReadOnly Property __MWST() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)
            Get
                If (Me.___MWST Is Nothing)Then
                    ' The predicate compares e.Id with the required ReOffKopf_MWST, so a key of 0
                    ' matches only an MWST whose Id is 0.
                    Me.___MWST = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)(Me, "MWST", New String() {"ReOffKopf_MWST"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_MWST), Function() Me._MWST, Sub(e) Me._MWST = e)
                End If
                Return Me.___MWST
            End Get
        End Property
        
        Private Property __GarantImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Garant
            Get
                Return Me.Garant
            End Get
            Set
                Me.Garant = CType(value, LightSwitchApplication.Implementation.Garant)
            End Set
        End Property
        
        Private ReadOnly Property __Garant() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Garant)
            Get
                If (Me.___Garant Is Nothing)Then
                    ' ReOffKopf_Garant boxes to Nothing when empty. Object.Equals then matches
                    ' only an Id that also boxes to Nothing, so an empty key selects no Garant
                    ' with a real Id.
                    Me.___Garant = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Garant)(Me, "Garant", New String() {"ReOffKopf_Garant"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_Garant), Function() Me._Garant, Sub(e) Me._Garant = e)
                End If
                Return Me.___Garant
            End Get
        End Property
        
        Private Property __ZahlungskonditionenImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Zahlungskonditionen
            Get
                Return Me.Zahlungskonditionen
            End Get
            Set
                Me.Zahlungskonditionen = CType(value, LightSwitchApplication.Implementation.Zahlungskonditionen)
            End Set
        End Property
        
        Private ReadOnly Property __Zahlungskonditionen() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Zahlungskonditionen)
            Get
                If (Me.___Zahlungskonditionen Is Nothing)Then
                    Me.___Zahlungskonditionen = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Zahlungskonditionen)(Me, "Zahlungskonditionen", New String() {"ReOffKopf_Zahlungskonditionen"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_Zahlungskonditionen), Function() Me._Zahlungskonditionen, Sub(e) Me._Zahlungskonditionen = e)
                End If
                Return Me.___Zahlungskonditionen
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only here: the interface sees the DataServiceCollection only as an IEnumerable and
        ''' cannot replace it this way.
        ''' </summary>
        Private ReadOnly Property __ReOffPosCollectionImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.ReOffPosCollection
            Get
                Return Me.ReOffPosCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Friend rather than Private, so other classes in the same assembly can reach this
        ''' wrapper, as the setters here do with the related entities' __ReOffKopfCollection.
        ''' </summary>
        Friend ReadOnly Property __ReOffPosCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.ReOffPos)
            Get
                If (Me.___ReOffPosCollection Is Nothing)Then
                    ' The predicate selects ReOffPos items whose ReOffPos_ReOffKopf equals this
                    ' Id; with Id 7, every position whose key is 7 matches. Unlike the single
                    ' references, it gets no key-name list and no setter delegate, only a getter
                    ' for _ReOffPosCollection.
                    Me.___ReOffPosCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.ReOffPos)(Me, "ReOffPosCollection", Function() Me._ReOffPosCollection, Function(e) Global.System.Object.Equals(e.ReOffPos_ReOffKopf, Me.Id))
                End If
                Return Me.___ReOffPosCollection
            End Get
        End Property
        
        Private Property __NumbersImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Numbers
            Get
                Return Me.Numbers
            End Get
            Set
                ' Nothing clears Numbers, which with a host leaves ReOffKopf_Numbers without a
                ' value; an object of another type throws InvalidCastException.
                Me.Numbers = CType(value, LightSwitchApplication.Implementation.Numbers)
            End Set
        End Property
        
        Private ReadOnly Property __Numbers() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Numbers)
            Get
                If (Me.___Numbers Is Nothing)Then
                    ' Same construction as __Garant: an empty ReOffKopf_Numbers boxes to Nothing,
                    ' so the predicate finds no Numbers entity with a real Id.
                    Me.___Numbers = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Numbers)(Me, "Numbers", New String() {"ReOffKopf_Numbers"}, Function(e) Global.System.Object.Equals(e.Id, Me.ReOffKopf_Numbers), Function() Me._Numbers, Sub(e) Me._Numbers = e)
                End If
                Return Me.___Numbers
            End Get
        End Property
    End Class
End Namespace
