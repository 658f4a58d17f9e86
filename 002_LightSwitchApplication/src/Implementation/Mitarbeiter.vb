' Holds one Mitarbeiter record on the LightSwitch client as a data-service entity keyed by Id,
' with scalar values, three single-valued links (ZipCode, Country, Numbers) and a collection of
' ReOffPos items. Every scalar setter skips a value equal to the current one, stores the new
' value, then notifies twice: first through its On...Changed helper, which calls
' ___OnPropertyChanged, then through OnPropertyChanged, which raises the public PropertyChanged
' event. Each link is resolved by a lazily built EntityRef helper that matches the linked entity's
' Id against an integer key (Mitarbeiter_ZipCode, Mitarbeiter_Country, Mitarbeiter_Numbers).
' Setting a link detaches this entity from the old target's collection, rewrites the key when
' ___Host is set, and attaches it to the new target. The private *_Implementation members satisfy
' the DetailsClass.IImplementation interface by forwarding to the public properties, so both paths
' share the same checks and notifications.
Imports System.Runtime.Serialization

Namespace Implementation
    ''' <summary>
    ''' Maps the class to the entity set MitarbeiterSet with Id as the data-service key and gives it
    ''' a data-contract namespace for serialization; DebuggerNonUserCode makes the debugger step
    ''' over its members by default. The IImplementation interface is satisfied by the private
    ''' *_Implementation members further down, each forwarding to the public property of the same
    ''' name.
    ''' </summary>
    <System.Data.Services.Common.EntitySetAttribute("MitarbeiterSet"), System.Data.Services.Common.DataServiceKeyAttribute("Id"), System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"), System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Class Mitarbeiter
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation

#Region "Stored Entity Properties"
        ''' <summary>
        ''' Key value; it is 0 on a fresh instance until CreateMitarbeiter or the Id setter assigns
        ''' it, and the ReOffPos collection helper matches its items against the current value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Id As Integer

        ''' <summary>
        ''' Concurrency token kept as raw bytes; the RowVersion getter hands out a copy of this
        ''' array, while the setter stores the array it receives.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RowVersion As Byte()

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Anrede As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Brief_Anrede As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Vorname As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Nachname As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse1 As String

        ''' <summary>
        ''' Nullable, so Nothing stands for an unset date and is kept apart from every real Date
        ''' value by the setter's comparison.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Geb_Datum As System.Nullable(Of Date)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Funktion As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tel_Privat As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tel_Ges As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Handy As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Eintritt As System.Nullable(Of Date)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Austritt As System.Nullable(Of Date)

        ''' <summary>
        ''' Three states: True, False or Nothing; the setter's Object.Equals check treats Nothing
        ''' and False as different values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Behandelt_Patienten As System.Nullable(Of Boolean)

        ''' <summary>
        ''' Frei1 to Frei12 are twelve String fields, each with the same property, change check and
        ''' notification pattern as the other text values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei1 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei2 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei3 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei4 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei5 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei6 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei7 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei8 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei9 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei10 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei11 As String

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei12 As String

        ''' <summary>
        ''' Plain nullable integer with no navigation attached, unlike the three key fields that
        ''' follow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Mitarbeiter_Nr As System.Nullable(Of Integer)

        ''' <summary>
        ''' Key for the ZipCode link: the predicate built in __ZipCode matches the ZipCode whose Id
        ''' equals this value, and the ZipCode setter rewrites it when ___Host is set. When it is
        ''' Nothing the predicate is False for every ZipCode, since Id is a non-nullable Integer.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Mitarbeiter_ZipCode As System.Nullable(Of Integer)

        ''' <summary>
        ''' Key for the Country link, used by __Country and the Country setter the same way
        ''' _Mitarbeiter_ZipCode is used for ZipCode.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Mitarbeiter_Country As System.Nullable(Of Integer)

        ''' <summary>
        ''' Key for the Numbers link, used by __Numbers and the Numbers setter the same way
        ''' _Mitarbeiter_ZipCode is used for ZipCode.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Mitarbeiter_Numbers As System.Nullable(Of Integer)

        ''' <summary>
        ''' Cached reference for the ZipCode link; the EntityRef built in __ZipCode reads and writes
        ''' it through the lambdas passed to its constructor, so this field is state shared between
        ''' the property and that helper.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ZipCode As Global.LightSwitchApplication.Implementation.ZipCode

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Country As Global.LightSwitchApplication.Implementation.Country

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Numbers As Global.LightSwitchApplication.Implementation.Numbers

        ''' <summary>
        ''' Starts as an empty DataServiceCollection built with no initial items and
        ''' TrackingMode.None, so the collection does no change tracking of its own; the
        ''' EntityRefCollection in __ReOffPosCollection reaches it through a getter lambda.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ReOffPosCollection As System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos) = New System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos)(Nothing, System.Data.Services.Client.TrackingMode.None)

#End Region

        ''' <summary>
        ''' Builds a new instance and assigns key, row version and Nachname through the public
        ''' setters, so each assignment goes through the usual equality check and notifications.
        ''' Example: with ID 0, rowVersion Nothing and nachname Nothing every value equals the fresh
        ''' defaults, so nothing is stored or announced; with ID 12 the Id setter stores 12 and
        ''' announces Id. No other value is set, so links and keys stay Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateMitarbeiter(ID As Integer, rowVersion As Byte(), nachname As String) As Mitarbeiter
            Dim entity As New Mitarbeiter()
            entity.Id = ID
            ' The array is stored as passed, so the caller and the entity share it; only reads
            ' through the getter return a copy.
            entity.RowVersion = rowVersion
            entity.Nachname = nachname
            Return entity
        End Function

#Region "Stored Entity Property Change Tracking"
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Id As Integer
            Get
                Return Me._Id
            End Get
            Set(value As Integer)
                ' Object.Equals on two boxed Integers compares their values, so assigning the
                ' number already held returns here without any notification; a changed Id also
                ' changes which ReOffPos items the collection predicate matches.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                ' OnIdChanged runs before OnPropertyChanged, so the ___OnPropertyChanged call
                ' precedes the public event; every scalar property in this region keeps that
                ' order.
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property RowVersion As Byte()
            Get
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' Returning a clone means a caller that changes the bytes it received cannot
                    ' alter the stored token; a stored Nothing is returned as Nothing.
                    Return CType(Me._RowVersion.Clone, Byte())
                End If
                Return Nothing
            End Get
            Set(value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                ' The incoming array itself becomes the backing field; a copy is made only on
                ' read. Example: setting {1,2} over a stored {1,2} returns early at the structural
                ' check, while {1,3} is stored and announced.
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Anrede As String
            Get
                Return Me._Anrede
            End Get
            Set(value As String)
                ' For strings Object.Equals is an ordinal, case-sensitive content comparison that
                ' treats Nothing and an empty string as different, so setting "" over Nothing
                ' stores it and raises both notifications, while setting the same text twice
                ' raises nothing the second time.
                If Object.Equals(Me.Anrede, value) Then
                    Return
                End If
                Me._Anrede = value
                Me.OnAnredeChanged()
                Me.OnPropertyChanged("Anrede")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Brief_Anrede As String
            Get
                Return Me._Brief_Anrede
            End Get
            Set(value As String)
                If Object.Equals(Me.Brief_Anrede, value) Then
                    Return
                End If
                Me._Brief_Anrede = value
                Me.OnBrief_AnredeChanged()
                Me.OnPropertyChanged("Brief_Anrede")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Vorname As String
            Get
                Return Me._Vorname
            End Get
            Set(value As String)
                If Object.Equals(Me.Vorname, value) Then
                    Return
                End If
                Me._Vorname = value
                Me.OnVornameChanged()
                Me.OnPropertyChanged("Vorname")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Nachname As String
            Get
                Return Me._Nachname
            End Get
            Set(value As String)
                If Object.Equals(Me.Nachname, value) Then
                    Return
                End If
                Me._Nachname = value
                Me.OnNachnameChanged()
                Me.OnPropertyChanged("Nachname")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Adresse As String
            Get
                Return Me._Adresse
            End Get
            Set(value As String)
                If Object.Equals(Me.Adresse, value) Then
                    Return
                End If
                Me._Adresse = value
                Me.OnAdresseChanged()
                Me.OnPropertyChanged("Adresse")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Adresse1 As String
            Get
                Return Me._Adresse1
            End Get
            Set(value As String)
                If Object.Equals(Me.Adresse1, value) Then
                    Return
                End If
                Me._Adresse1 = value
                Me.OnAdresse1Changed()
                Me.OnPropertyChanged("Adresse1")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Geb_Datum As System.Nullable(Of Date)
            Get
                Return Me._Geb_Datum
            End Get
            Set(value As System.Nullable(Of Date))
                ' Object.Equals boxes both Nullable(Of Date) values: two Nothing values box to
                ' Nothing and count as equal, a date against Nothing differs, so clearing a set
                ' date is announced, and two dates on the same day with different times of day
                ' also differ.
                If Object.Equals(Me.Geb_Datum, value) Then
                    Return
                End If
                Me._Geb_Datum = value
                Me.OnGeb_DatumChanged()
                Me.OnPropertyChanged("Geb_Datum")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Funktion As String
            Get
                Return Me._Funktion
            End Get
            Set(value As String)
                If Object.Equals(Me.Funktion, value) Then
                    Return
                End If
                Me._Funktion = value
                Me.OnFunktionChanged()
                Me.OnPropertyChanged("Funktion")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Tel_Privat As String
            Get
                Return Me._Tel_Privat
            End Get
            Set(value As String)
                If Object.Equals(Me.Tel_Privat, value) Then
                    Return
                End If
                Me._Tel_Privat = value
                Me.OnTel_PrivatChanged()
                Me.OnPropertyChanged("Tel_Privat")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Tel_Ges As String
            Get
                Return Me._Tel_Ges
            End Get
            Set(value As String)
                If Object.Equals(Me.Tel_Ges, value) Then
                    Return
                End If
                Me._Tel_Ges = value
                Me.OnTel_GesChanged()
                Me.OnPropertyChanged("Tel_Ges")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Handy As String
            Get
                Return Me._Handy
            End Get
            Set(value As String)
                If Object.Equals(Me.Handy, value) Then
                    Return
                End If
                Me._Handy = value
                Me.OnHandyChanged()
                Me.OnPropertyChanged("Handy")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Eintritt As System.Nullable(Of Date)
            Get
                Return Me._Eintritt
            End Get
            Set(value As System.Nullable(Of Date))
                ' Eintritt and Austritt are set independently; no relation between the two dates
                ' is checked here, and each setter accepts any date or Nothing.
                If Object.Equals(Me.Eintritt, value) Then
                    Return
                End If
                Me._Eintritt = value
                Me.OnEintrittChanged()
                Me.OnPropertyChanged("Eintritt")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Austritt As System.Nullable(Of Date)
            Get
                Return Me._Austritt
            End Get
            Set(value As System.Nullable(Of Date))
                If Object.Equals(Me.Austritt, value) Then
                    Return
                End If
                Me._Austritt = value
                Me.OnAustrittChanged()
                Me.OnPropertyChanged("Austritt")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Behandelt_Patienten As System.Nullable(Of Boolean)
            Get
                Return Me._Behandelt_Patienten
            End Get
            Set(value As System.Nullable(Of Boolean))
                ' Example: with Nothing stored, setting False compares Nothing with a boxed False,
                ' which is not equal, so False is stored and announced; setting False again then
                ' returns early.
                If Object.Equals(Me.Behandelt_Patienten, value) Then
                    Return
                End If
                Me._Behandelt_Patienten = value
                Me.OnBehandelt_PatientenChanged()
                Me.OnPropertyChanged("Behandelt_Patienten")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei1 As String
            Get
                Return Me._Frei1
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei1, value) Then
                    Return
                End If
                Me._Frei1 = value
                Me.OnFrei1Changed()
                Me.OnPropertyChanged("Frei1")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei2 As String
            Get
                Return Me._Frei2
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei2, value) Then
                    Return
                End If
                Me._Frei2 = value
                Me.OnFrei2Changed()
                Me.OnPropertyChanged("Frei2")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei3 As String
            Get
                Return Me._Frei3
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei3, value) Then
                    Return
                End If
                Me._Frei3 = value
                Me.OnFrei3Changed()
                Me.OnPropertyChanged("Frei3")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei4 As String
            Get
                Return Me._Frei4
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei4, value) Then
                    Return
                End If
                Me._Frei4 = value
                Me.OnFrei4Changed()
                Me.OnPropertyChanged("Frei4")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei5 As String
            Get
                Return Me._Frei5
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei5, value) Then
                    Return
                End If
                Me._Frei5 = value
                Me.OnFrei5Changed()
                Me.OnPropertyChanged("Frei5")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei6 As String
            Get
                Return Me._Frei6
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei6, value) Then
                    Return
                End If
                Me._Frei6 = value
                Me.OnFrei6Changed()
                Me.OnPropertyChanged("Frei6")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei7 As String
            Get
                Return Me._Frei7
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei7, value) Then
                    Return
                End If
                Me._Frei7 = value
                Me.OnFrei7Changed()
                Me.OnPropertyChanged("Frei7")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei8 As String
            Get
                Return Me._Frei8
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei8, value) Then
                    Return
                End If
                Me._Frei8 = value
                Me.OnFrei8Changed()
                Me.OnPropertyChanged("Frei8")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei9 As String
            Get
                Return Me._Frei9
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei9, value) Then
                    Return
                End If
                Me._Frei9 = value
                Me.OnFrei9Changed()
                Me.OnPropertyChanged("Frei9")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei10 As String
            Get
                Return Me._Frei10
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei10, value) Then
                    Return
                End If
                Me._Frei10 = value
                Me.OnFrei10Changed()
                Me.OnPropertyChanged("Frei10")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei11 As String
            Get
                Return Me._Frei11
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei11, value) Then
                    Return
                End If
                Me._Frei11 = value
                Me.OnFrei11Changed()
                Me.OnPropertyChanged("Frei11")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei12 As String
            Get
                Return Me._Frei12
            End Get
            Set(value As String)
                If Object.Equals(Me.Frei12, value) Then
                    Return
                End If
                Me._Frei12 = value
                Me.OnFrei12Changed()
                Me.OnPropertyChanged("Frei12")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Mitarbeiter_Nr As System.Nullable(Of Integer)
            Get
                Return Me._Mitarbeiter_Nr
            End Get
            Set(value As System.Nullable(Of Integer))
                ' Same nullable comparison as the date setters: Nothing over Nothing is a no-op,
                ' while 0 over Nothing counts as a change and is announced.
                If Object.Equals(Me.Mitarbeiter_Nr, value) Then
                    Return
                End If
                Me._Mitarbeiter_Nr = value
                Me.OnMitarbeiter_NrChanged()
                Me.OnPropertyChanged("Mitarbeiter_Nr")
            End Set
        End Property

        ''' <summary>
        ''' Writing the key directly leaves _ZipCode and the ZipCode collections as they are;
        ''' OnMitarbeiter_ZipCodeChanged announces both the key and the ZipCode name, and the
        ''' predicate in __ZipCode reads this property each time it runs, so later matching follows
        ''' the new key.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Mitarbeiter_ZipCode As System.Nullable(Of Integer)
            Get
                Return Me._Mitarbeiter_ZipCode
            End Get
            Set(value As System.Nullable(Of Integer))
                ' When the ZipCode setter passes an Id equal to the key already held, for example
                ' 7 over 7, this returns early and raises no key notification; the ZipCode setter
                ' still announces ZipCode at its end.
                If Object.Equals(Me.Mitarbeiter_ZipCode, value) Then
                    Return
                End If
                Me._Mitarbeiter_ZipCode = value
                Me.OnMitarbeiter_ZipCodeChanged()
                Me.OnPropertyChanged("Mitarbeiter_ZipCode")
            End Set
        End Property

        ''' <summary>
        ''' Key for Country, handled like Mitarbeiter_ZipCode: a direct write changes only the key
        ''' and announces both Mitarbeiter_Country and Country.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Mitarbeiter_Country As System.Nullable(Of Integer)
            Get
                Return Me._Mitarbeiter_Country
            End Get
            Set(value As System.Nullable(Of Integer))
                If Object.Equals(Me.Mitarbeiter_Country, value) Then
                    Return
                End If
                Me._Mitarbeiter_Country = value
                Me.OnMitarbeiter_CountryChanged()
                Me.OnPropertyChanged("Mitarbeiter_Country")
            End Set
        End Property

        ''' <summary>
        ''' Key for Numbers, handled like Mitarbeiter_ZipCode: a direct write changes only the key
        ''' and announces both Mitarbeiter_Numbers and Numbers.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Mitarbeiter_Numbers As System.Nullable(Of Integer)
            Get
                Return Me._Mitarbeiter_Numbers
            End Get
            Set(value As System.Nullable(Of Integer))
                If Object.Equals(Me.Mitarbeiter_Numbers, value) Then
                    Return
                End If
                Me._Mitarbeiter_Numbers = value
                Me.OnMitarbeiter_NumbersChanged()
                Me.OnPropertyChanged("Mitarbeiter_Numbers")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ZipCode As Global.LightSwitchApplication.Implementation.ZipCode
            Get
                ' Every read first calls EnsureValueInitialized on the EntityRef, which was given
                ' get and set lambdas over _ZipCode in __ZipCode, so the value returned is
                ' _ZipCode as it stands after that call.
                Me.__ZipCode.EnsureValueInitialized()
                Return Me._ZipCode
            End Get
            Set(value As Global.LightSwitchApplication.Implementation.ZipCode)
                ' Reading through the property rather than the field means previous is the value
                ' left after EnsureValueInitialized; the comparison is by reference, so assigning
                ' the same object, or Nothing over Nothing, skips the whole body.
                Dim previous As Global.LightSwitchApplication.Implementation.ZipCode = Me.ZipCode
                If (Not (previous) Is value) Then
                    If (Not (previous) Is Nothing) Then
                        ' The old link is taken down first: the field is cleared and OnValueSet
                        ' reported before this entity is removed from previous.MitarbeiterZipCode,
                        ' so during that removal this entity no longer refers to previous.
                        Me._ZipCode = Nothing
                        Me.__ZipCode.OnValueSet()
                        previous.MitarbeiterZipCode.Remove(Me)
                    End If
                    ' The key is rewritten only when ___Host is not Nothing; otherwise
                    ' Mitarbeiter_ZipCode keeps its old value and only the reference and the
                    ' collections change. Example: moving from a ZipCode with Id 5 to one with Id
                    ' 7 while ___Host is set changes the key from 5 to 7, and assigning Nothing
                    ' clears it.
                    If (Not (Me.___Host) Is Nothing) Then
                        If (Not (value) Is Nothing) Then
                            ' This goes through the Mitarbeiter_ZipCode setter, so its
                            ' notifications, including the one for the ZipCode name, fire while
                            ' _ZipCode is still Nothing in both branches: it was Nothing already
                            ' or was cleared above.
                            Me.Mitarbeiter_ZipCode = value.Id
                        Else
                            Me.Mitarbeiter_ZipCode = Nothing
                        End If
                    End If
                    ' Only after the key is settled is the new reference stored and reported to
                    ' the EntityRef through OnValueSet.
                    Me._ZipCode = value
                    Me.__ZipCode.OnValueSet()
                    If (Not (value) Is Nothing) Then
                        ' The new ZipCode gains this entity through its __MitarbeiterZipCode
                        ' member, whereas the removal above went through the old ZipCode's
                        ' MitarbeiterZipCode member.
                        value.__MitarbeiterZipCode.Add(Me)
                    End If
                    ' Announced on both channels after the key, the field and the collections are
                    ' all updated, so handlers running now see the final state.
                    Me.___OnPropertyChanged("ZipCode")
                    Me.OnPropertyChanged("ZipCode")
                End If
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Country As Global.LightSwitchApplication.Implementation.Country
            Get
                Me.__Country.EnsureValueInitialized()
                Return Me._Country
            End Get
            Set(value As Global.LightSwitchApplication.Implementation.Country)
                ' Same sequence as the ZipCode setter, applied to _Country, the
                ' Mitarbeiter_Country key and the linked Country's collections; the reference
                ' comparison again makes re-assigning the same Country a no-op.
                Dim previous As Global.LightSwitchApplication.Implementation.Country = Me.Country
                If (Not (previous) Is value) Then
                    If (Not (previous) Is Nothing) Then
                        Me._Country = Nothing
                        Me.__Country.OnValueSet()
                        ' For Country the collection holding this entity is MitarbeiterCollection,
                        ' not a member named after the link as with ZipCode and Numbers.
                        previous.MitarbeiterCollection.Remove(Me)
                    End If
                    ' As with ZipCode, Mitarbeiter_Country is rewritten only when ___Host is set,
                    ' and that write announces Country once before _Country receives the new value
                    ' and once more at the end.
                    If (Not (Me.___Host) Is Nothing) Then
                        If (Not (value) Is Nothing) Then
                            Me.Mitarbeiter_Country = value.Id
                        Else
                            Me.Mitarbeiter_Country = Nothing
                        End If
                    End If
                    Me._Country = value
                    Me.__Country.OnValueSet()
                    If (Not (value) Is Nothing) Then
                        ' The new Country gains this entity through __MitarbeiterCollection, the
                        ' counterpart of the MitarbeiterCollection removal above.
                        value.__MitarbeiterCollection.Add(Me)
                    End If
                    Me.___OnPropertyChanged("Country")
                    Me.OnPropertyChanged("Country")
                End If
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Numbers As Global.LightSwitchApplication.Implementation.Numbers
            Get
                Me.__Numbers.EnsureValueInitialized()
                Return Me._Numbers
            End Get
            Set(value As Global.LightSwitchApplication.Implementation.Numbers)
                ' Same sequence as the ZipCode setter, applied to _Numbers, the
                ' Mitarbeiter_Numbers key and the linked Numbers entity's MitarbeiterNumbers and
                ' __MitarbeiterNumbers members.
                Dim previous As Global.LightSwitchApplication.Implementation.Numbers = Me.Numbers
                If (Not (previous) Is value) Then
                    If (Not (previous) Is Nothing) Then
                        Me._Numbers = Nothing
                        Me.__Numbers.OnValueSet()
                        previous.MitarbeiterNumbers.Remove(Me)
                    End If
                    ' The key follows the reference only while ___Host is set; without it,
                    ' Mitarbeiter_Numbers keeps whatever value it had before.
                    If (Not (Me.___Host) Is Nothing) Then
                        If (Not (value) Is Nothing) Then
                            Me.Mitarbeiter_Numbers = value.Id
                        Else
                            Me.Mitarbeiter_Numbers = Nothing
                        End If
                    End If
                    Me._Numbers = value
                    Me.__Numbers.OnValueSet()
                    If (Not (value) Is Nothing) Then
                        value.__MitarbeiterNumbers.Add(Me)
                    End If
                    Me.___OnPropertyChanged("Numbers")
                    Me.OnPropertyChanged("Numbers")
                End If
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ReOffPosCollection As System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos)
            Get
                ' Reads go through the EntityRefCollection's EnsureValueInitialized first; that
                ' helper holds a getter for _ReOffPosCollection and a predicate over this entity's
                ' Id.
                Me.__ReOffPosCollection.EnsureValueInitialized()
                Return Me._ReOffPosCollection
            End Get
            Set(value As System.Data.Services.Client.DataServiceCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos))
                ' Unlike the other setters, this replaces the collection with no equality check
                ' and raises only the public PropertyChanged event, not ___OnPropertyChanged; no
                ' ReOffPos item is changed by it.
                Me._ReOffPosCollection = value
                Me.OnPropertyChanged("ReOffPosCollection")
            End Set
        End Property

#End Region


#Region " INotifyPropertyChanged Members"

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable hook that each setter calls last; it raises PropertyChanged with the given
        ''' name and does nothing when no handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' PropertyChanged event; it is Nothing while no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub

#End Region

        ''' <summary>
        ''' The key and the link share one change notice: a new Mitarbeiter_ZipCode value can change
        ''' which ZipCode the predicate in __ZipCode matches, so both names are passed to
        ''' ___OnPropertyChanged.
        ''' </summary>
        Private Sub OnMitarbeiter_ZipCodeChanged()
            Me.___OnPropertyChanged("Mitarbeiter_ZipCode")
            Me.___OnPropertyChanged("ZipCode")
        End Sub

        ''' <summary>
        ''' Announces the Country link together with its key, for the same reason as the ZipCode
        ''' pair.
        ''' </summary>
        Private Sub OnMitarbeiter_CountryChanged()
            Me.___OnPropertyChanged("Mitarbeiter_Country")
            Me.___OnPropertyChanged("Country")
        End Sub

        ''' <summary>
        ''' Announces the Numbers link together with its key, for the same reason as the ZipCode
        ''' pair.
        ''' </summary>
        Private Sub OnMitarbeiter_NumbersChanged()
            Me.___OnPropertyChanged("Mitarbeiter_Numbers")
            Me.___OnPropertyChanged("Numbers")
        End Sub

        ''' <summary>
        ''' Explicit interface implementation of Id; forwarding to the public property keeps writes
        ''' made through the interface under the same equality check and notifications.
        ''' </summary>
        Private Property Id_Implementation As Integer Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property

        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        ''' <summary>
        ''' Forwards both ways to RowVersion, so a reader using the interface also receives a copy
        ''' of the array, and a writer's array is stored without copying.
        ''' </summary>
        Private Property RowVersion_Implementation As Byte() Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        ''' <summary>
        ''' The remaining scalar *_Implementation properties follow this pattern, each forwarding
        ''' get and set to the public property of the same name.
        ''' </summary>
        Private Property Anrede_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Anrede
            Get
                Return Me.Anrede
            End Get
            Set(value As String)
                Me.Anrede = value
            End Set
        End Property

        Private Sub OnAnredeChanged()
            Me.___OnPropertyChanged("Anrede")
        End Sub

        Private Property Brief_Anrede_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Brief_Anrede
            Get
                Return Me.Brief_Anrede
            End Get
            Set(value As String)
                Me.Brief_Anrede = value
            End Set
        End Property

        Private Sub OnBrief_AnredeChanged()
            Me.___OnPropertyChanged("Brief_Anrede")
        End Sub

        Private Property Vorname_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Vorname
            Get
                Return Me.Vorname
            End Get
            Set(value As String)
                Me.Vorname = value
            End Set
        End Property

        Private Sub OnVornameChanged()
            Me.___OnPropertyChanged("Vorname")
        End Sub

        Private Property Nachname_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Nachname
            Get
                Return Me.Nachname
            End Get
            Set(value As String)
                Me.Nachname = value
            End Set
        End Property

        Private Sub OnNachnameChanged()
            Me.___OnPropertyChanged("Nachname")
        End Sub

        Private Property Adresse_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Adresse
            Get
                Return Me.Adresse
            End Get
            Set(value As String)
                Me.Adresse = value
            End Set
        End Property

        Private Sub OnAdresseChanged()
            Me.___OnPropertyChanged("Adresse")
        End Sub

        Private Property Adresse1_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Adresse1
            Get
                Return Me.Adresse1
            End Get
            Set(value As String)
                Me.Adresse1 = value
            End Set
        End Property

        Private Sub OnAdresse1Changed()
            Me.___OnPropertyChanged("Adresse1")
        End Sub

        Private Property Geb_Datum_Implementation As System.Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Geb_Datum
            Get
                Return Me.Geb_Datum
            End Get
            Set(value As System.Nullable(Of Date))
                Me.Geb_Datum = value
            End Set
        End Property

        Private Sub OnGeb_DatumChanged()
            Me.___OnPropertyChanged("Geb_Datum")
        End Sub

        Private Property Funktion_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Funktion
            Get
                Return Me.Funktion
            End Get
            Set(value As String)
                Me.Funktion = value
            End Set
        End Property

        Private Sub OnFunktionChanged()
            Me.___OnPropertyChanged("Funktion")
        End Sub

        Private Property Tel_Privat_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Tel_Privat
            Get
                Return Me.Tel_Privat
            End Get
            Set(value As String)
                Me.Tel_Privat = value
            End Set
        End Property

        Private Sub OnTel_PrivatChanged()
            Me.___OnPropertyChanged("Tel_Privat")
        End Sub

        Private Property Tel_Ges_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Tel_Ges
            Get
                Return Me.Tel_Ges
            End Get
            Set(value As String)
                Me.Tel_Ges = value
            End Set
        End Property

        Private Sub OnTel_GesChanged()
            Me.___OnPropertyChanged("Tel_Ges")
        End Sub

        Private Property Handy_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Handy
            Get
                Return Me.Handy
            End Get
            Set(value As String)
                Me.Handy = value
            End Set
        End Property

        Private Sub OnHandyChanged()
            Me.___OnPropertyChanged("Handy")
        End Sub

        Private Property Eintritt_Implementation As System.Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Eintritt
            Get
                Return Me.Eintritt
            End Get
            Set(value As System.Nullable(Of Date))
                Me.Eintritt = value
            End Set
        End Property

        Private Sub OnEintrittChanged()
            Me.___OnPropertyChanged("Eintritt")
        End Sub

        Private Property Austritt_Implementation As System.Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Austritt
            Get
                Return Me.Austritt
            End Get
            Set(value As System.Nullable(Of Date))
                Me.Austritt = value
            End Set
        End Property

        Private Sub OnAustrittChanged()
            Me.___OnPropertyChanged("Austritt")
        End Sub

        Private Property Behandelt_Patienten_Implementation As System.Nullable(Of Boolean) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Behandelt_Patienten
            Get
                Return Me.Behandelt_Patienten
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.Behandelt_Patienten = value
            End Set
        End Property

        Private Sub OnBehandelt_PatientenChanged()
            Me.___OnPropertyChanged("Behandelt_Patienten")
        End Sub

        Private Property Frei1_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei1
            Get
                Return Me.Frei1
            End Get
            Set(value As String)
                Me.Frei1 = value
            End Set
        End Property

        Private Sub OnFrei1Changed()
            Me.___OnPropertyChanged("Frei1")
        End Sub

        Private Property Frei2_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei2
            Get
                Return Me.Frei2
            End Get
            Set(value As String)
                Me.Frei2 = value
            End Set
        End Property

        Private Sub OnFrei2Changed()
            Me.___OnPropertyChanged("Frei2")
        End Sub

        Private Property Frei3_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei3
            Get
                Return Me.Frei3
            End Get
            Set(value As String)
                Me.Frei3 = value
            End Set
        End Property

        Private Sub OnFrei3Changed()
            Me.___OnPropertyChanged("Frei3")
        End Sub

        Private Property Frei4_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei4
            Get
                Return Me.Frei4
            End Get
            Set(value As String)
                Me.Frei4 = value
            End Set
        End Property

        Private Sub OnFrei4Changed()
            Me.___OnPropertyChanged("Frei4")
        End Sub

        Private Property Frei5_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei5
            Get
                Return Me.Frei5
            End Get
            Set(value As String)
                Me.Frei5 = value
            End Set
        End Property

        Private Sub OnFrei5Changed()
            Me.___OnPropertyChanged("Frei5")
        End Sub

        Private Property Frei6_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei6
            Get
                Return Me.Frei6
            End Get
            Set(value As String)
                Me.Frei6 = value
            End Set
        End Property

        Private Sub OnFrei6Changed()
            Me.___OnPropertyChanged("Frei6")
        End Sub

        Private Property Frei7_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei7
            Get
                Return Me.Frei7
            End Get
            Set(value As String)
                Me.Frei7 = value
            End Set
        End Property

        Private Sub OnFrei7Changed()
            Me.___OnPropertyChanged("Frei7")
        End Sub

        Private Property Frei8_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei8
            Get
                Return Me.Frei8
            End Get
            Set(value As String)
                Me.Frei8 = value
            End Set
        End Property

        Private Sub OnFrei8Changed()
            Me.___OnPropertyChanged("Frei8")
        End Sub

        Private Property Frei9_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei9
            Get
                Return Me.Frei9
            End Get
            Set(value As String)
                Me.Frei9 = value
            End Set
        End Property

        Private Sub OnFrei9Changed()
            Me.___OnPropertyChanged("Frei9")
        End Sub

        Private Property Frei10_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei10
            Get
                Return Me.Frei10
            End Get
            Set(value As String)
                Me.Frei10 = value
            End Set
        End Property

        Private Sub OnFrei10Changed()
            Me.___OnPropertyChanged("Frei10")
        End Sub

        Private Property Frei11_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei11
            Get
                Return Me.Frei11
            End Get
            Set(value As String)
                Me.Frei11 = value
            End Set
        End Property

        Private Sub OnFrei11Changed()
            Me.___OnPropertyChanged("Frei11")
        End Sub

        Private Property Frei12_Implementation As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei12
            Get
                Return Me.Frei12
            End Get
            Set(value As String)
                Me.Frei12 = value
            End Set
        End Property

        Private Sub OnFrei12Changed()
            Me.___OnPropertyChanged("Frei12")
        End Sub

        Private Property Mitarbeiter_Nr_Implementation As System.Nullable(Of Integer) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Mitarbeiter_Nr
            Get
                Return Me.Mitarbeiter_Nr
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.Mitarbeiter_Nr = value
            End Set
        End Property

        Private Sub OnMitarbeiter_NrChanged()
            Me.___OnPropertyChanged("Mitarbeiter_Nr")
        End Sub

        ''' <summary>
        ''' The interface types the link as IEntityImplementation; the setter casts with CType, so
        ''' Nothing passes through and clears the link, while an object of another entity type
        ''' raises InvalidCastException before the ZipCode setter runs.
        ''' </summary>
        Private Property ZipCode_Implementation As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.ZipCode
            Get
                Return Me.ZipCode
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ZipCode = CType(value, Global.LightSwitchApplication.Implementation.ZipCode)
            End Set
        End Property

        ''' <summary>
        ''' Created on first use by __ZipCode and then kept for the life of the instance.
        ''' </summary>
        Private ___ZipCode As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ZipCode)

        Private ReadOnly Property __ZipCode() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ZipCode)
            Get
                If ___ZipCode Is Nothing Then
                    ' The EntityRef gets this entity, the link name, a one-element array with the
                    ' key property name (New String(0) declares upper bound 0), a match predicate
                    ' and get/set lambdas over _ZipCode. The predicate reads Mitarbeiter_ZipCode
                    ' when it runs: with key 7 a ZipCode with Id 7 matches, as both sides box to
                    ' Integer 7; with key Nothing, Object.Equals(7, Nothing) is False for every
                    ' ZipCode.
                    Me.___ZipCode = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ZipCode)(Me, "ZipCode", New String(0) {"Mitarbeiter_ZipCode"}, Function(e) Object.Equals(e.Id, Mitarbeiter_ZipCode), Function() Me._ZipCode, Sub(e) Me._ZipCode = e)
                End If
                Return Me.___ZipCode
            End Get
        End Property

        Private Property Country_Implementation As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Country
            Get
                Return Me.Country
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Same cast as for ZipCode: Nothing clears the Country link, and a non-Country
                ' entity raises InvalidCastException.
                Me.Country = CType(value, Global.LightSwitchApplication.Implementation.Country)
            End Set
        End Property

        ''' <summary>
        ''' Created on first use by __Country and kept afterwards.
        ''' </summary>
        Private ___Country As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Country)

        Private ReadOnly Property __Country() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Country)
            Get
                If ___Country Is Nothing Then
                    ' Same construction as __ZipCode, with the predicate comparing each Country's
                    ' Id against Mitarbeiter_Country at the time it runs.
                    Me.___Country = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Country)(Me, "Country", New String(0) {"Mitarbeiter_Country"}, Function(e) Object.Equals(e.Id, Mitarbeiter_Country), Function() Me._Country, Sub(e) Me._Country = e)
                End If
                Return Me.___Country
            End Get
        End Property

        Private Property Numbers_Implementation As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Numbers
            Get
                Return Me.Numbers
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Same cast as for ZipCode: Nothing clears the Numbers link, and an entity of any
                ' other type raises InvalidCastException.
                Me.Numbers = CType(value, Global.LightSwitchApplication.Implementation.Numbers)
            End Set
        End Property

        ''' <summary>
        ''' Created on first use by __Numbers and kept afterwards.
        ''' </summary>
        Private ___Numbers As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Numbers)

        Private ReadOnly Property __Numbers() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Numbers)
            Get
                If ___Numbers Is Nothing Then
                    ' Same construction as __ZipCode, with the predicate comparing each Numbers
                    ' entity's Id against Mitarbeiter_Numbers at the time it runs.
                    Me.___Numbers = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Numbers)(Me, "Numbers", New String(0) {"Mitarbeiter_Numbers"}, Function(e) Object.Equals(e.Id, Mitarbeiter_Numbers), Function() Me._Numbers, Sub(e) Me._Numbers = e)
                End If
                Return Me.___Numbers
            End Get
        End Property

        ''' <summary>
        ''' Read-only on the interface and exposed as a plain IEnumerable; reading it goes through
        ''' the public getter and therefore through EnsureValueInitialized.
        ''' </summary>
        Private ReadOnly Property ReOffPosCollection_Implementation As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.ReOffPosCollection
            Get
                Return Me.ReOffPosCollection
            End Get
        End Property

        ''' <summary>
        ''' Created on first access by __ReOffPosCollection and kept for the life of the instance.
        ''' </summary>
        Private ___ReOffPosCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos)

        ''' <summary>
        ''' Friend rather than Private, so code elsewhere in the same assembly can reach this
        ''' helper.
        ''' </summary>
        Friend ReadOnly Property __ReOffPosCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos)
            Get
                If ___ReOffPosCollection Is Nothing Then
                    ' The helper gets this entity, the collection name, a getter for
                    ' _ReOffPosCollection and a predicate matching a ReOffPos whose
                    ' ReOffPos_Mitarbeiter equals this entity's Id, read at each call; after Id
                    ' changes from 3 to 4, only items whose value equals 4 match.
                    Me.___ReOffPosCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffPos)(Me, "ReOffPosCollection", Function() Me._ReOffPosCollection, Function(e) Object.Equals(e.ReOffPos_Mitarbeiter, Id))
                End If
                Return Me.___ReOffPosCollection
            End Get
        End Property

    End Class

End Namespace
