Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Runtime.Serialization
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Framework.Client

Namespace Implementation
    ''' <summary>
    ''' Client-side Patient in the set PatientSet, keyed by Id. The DataContract namespace is part
    ''' of the serialized form, so both ends must agree on it. Every setter checks for a real change
    ''' before notifying, and each change goes out twice: to the base entity through
    ''' ___OnPropertyChanged, then to bindings through PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), System.Diagnostics.DebuggerNonUserCodeAttribute(), System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"), DataServiceKey("Id"), EntitySet("PatientSet")> _
    Public Class Patient
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements LightSwitchApplication.Patient.DetailsClass.IImplementation

        #Region "Properties"

        ''' <summary>
        ''' Factory that builds a patient from the four values it takes. It calls New Patient() and
        ''' then the four public setters in a fixed order: Id, RowVersion, Pat_id, Nachname. Each
        ''' value passes through its setter, so each one that differs from its field's default
        ''' raises ___OnPropertyChanged and then PropertyChanged under that name, in the same order.
        ''' Example: CreatePatient(3, Nothing, 0, "x") raises Id and Nachname, but nothing for
        ''' RowVersion or Pat_id.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreatePatient(ID As Integer, rowVersion As Byte(), pat_id As Integer, nachname As String) As Patient
    
            ' Sets only the four values the factory takes; every other field stays Nothing. Each
            ' goes through its setter, so a value equal to the default raises nothing:
            ' CreatePatient(0, Nothing, 0, Nothing) changes no field and raises no notification.
            Dim newPatient As Patient = New Patient()
            ' Id is written first, so handlers reacting to the later notifications in this method
            ' already read the new key. On a fresh instance _Id is 0: ID = 3 raises both Id
            ' notifications, ID = 0 raises none.
            newPatient.Id = ID
            ' A new patient holds no RowVersion, so this line raises its notifications whenever
            ' rowVersion is not Nothing.
            newPatient.RowVersion = rowVersion
            ' Pat_id is a plain Integer, so 0 matches the fresh field and raises nothing. Any
            ' other number, negatives included, is stored and notified. Nothing here checks Pat_id
            ' against other patients.
            newPatient.Pat_id = pat_id
            ' The surname is taken exactly as given. "" or a string padded with spaces is stored
            ' unchanged and counts as a change from Nothing. Nothing leaves the field as it was
            ' and notifies no one.
            newPatient.Nachname = nachname
            ' The caller receives the same instance the four setters wrote into. Nothing in this
            ' method adds it to a collection or a set.
            Return newPatient
        End Function
        
        ''' <summary>
        ''' Backing field for Id. It is an Integer, so it reads 0 before any assignment.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Id As Integer
        ''' <summary>
        ''' Key of the entity, named by DataServiceKey("Id") on the class. Invoices are matched
        ''' against it in ReOffKopfCollection.
        ''' </summary>
        Public Property Id As Integer
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the field directly. Nothing is loaded or computed on read, unlike the
                ' navigation getters in the Navigations region.
                Return Me._Id
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer)
                ' Setting the same value raises nothing. Otherwise the field is written first,
                ' then OnIdChanged informs the base entity, then the PropertyChanged event fires;
                ' handlers of either already read the new value. Every scalar property below
                ' follows this pattern.
                If Object.Equals(Me.Id, value) = False Then
                    ' If OnIdChanged throws, _Id already holds the new number, but PropertyChanged
                    ' for "Id" is never raised, so bindings keep showing the old value.
                    Me._Id = value
                    ' Id also feeds the invoice test built in __ReOffKopfCollection, which reads
                    ' Me.Id each time it runs. After Id moves from 5 to 6, that test accepts
                    ' invoices whose ReOffKopf_Patient is 6 instead of 5.
                    Me.OnIdChanged()
                    ' The string must match the property name exactly, or bindings listening for
                    ' "Id" miss the change.
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the "Id" name to the base entity's ___OnPropertyChanged. Unlike the key
        ''' properties in the Relations region, Id is tied to no reference navigation here, so this
        ''' routine passes only its own name.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnIdChanged()
            ' The Id setter is its only caller, and only after a real change, so assigning 5 over
            ' 5 never reaches the base entity.
            Me.___OnPropertyChanged("Id")
        End Sub
        
        ''' <summary>
        ''' Backing field for RowVersion. It starts as Nothing and holds the array reference the
        ''' setter was last given.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RowVersion As Byte()
        ''' <summary>
        ''' Every read returns a new array while a version is stored, so RowVersion Is RowVersion is
        ''' False even though both copies hold the same bytes. Compare row versions by content, as
        ''' the setter does, never by reference.
        ''' </summary>
        Public Property RowVersion As Byte()
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Clone runs only on a stored array, so reading an unset version never throws.
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' Callers get a copy. Editing the returned bytes leaves the stored row version
                    ' as it was.
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    ' An unset version reads as Nothing, not as an empty array, so callers must
                    ' test for Nothing before reading Length.
                    Return Nothing
                End If
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = False Then
                    ' The array passed in is kept as it is, not copied. Only the getter copies.
                    Me._RowVersion = value
                    ' Reached only when the contents really differ: stored {1,2} against {1,2,3},
                    ' or Nothing against any array, even an empty one, since the structural
                    ' comparer treats Nothing as equal only to Nothing. Each comparison first
                    ' clones the stored array through the getter.
                    Me.OnRowVersionChanged()
                    ' Bindings hear of the new version only here. A handler that reads RowVersion
                    ' gets a fresh copy of the array just stored.
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the "RowVersion" name to the base entity. Only the setter calls it, after a
        ''' content change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        ''' <summary>
        ''' Backing field for Pat_id, kept apart from Id. The navigation tests and the invoice test
        ''' in this class match on Id, never on this field.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Pat_id As Integer
        ''' <summary>
        ''' Same pattern as Id. An Integer, so it is never Nothing and starts at 0.
        ''' </summary>
        Public Property Pat_id As Integer
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored Integer as it is. 0 means either unset or a real 0; the two
                ' cannot be told apart here.
                Return Me._Pat_id
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer)
                ' Both Integers are boxed and compared by value. 4 over 4 is skipped; -4 over 4 is
                ' a change. Integer has no Nothing, so a Nothing passed in arrives as 0.
                If Object.Equals(Me.Pat_id, value) = False Then
                    ' Stored before any notification, so both channels report a value already in
                    ' place.
                    Me._Pat_id = value
                    ' The base entity hears first. If this call throws, the field keeps the new
                    ' number and the PropertyChanged below never runs.
                    Me.OnPat_idChanged()
                    ' Bindings listening for "Pat_id" are told last, after the base entity.
                    Me.OnPropertyChanged("Pat_id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Pat_id" to the base entity. Its only caller is the Pat_id setter, after a
        ''' confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPat_idChanged()
            ' The name passed must equal the property name exactly, underscore included, or the
            ' base entity files the change under a different member.
            Me.___OnPropertyChanged("Pat_id")
        End Sub
        
        ''' <summary>
        ''' Backing field for Anrede. CreatePatient never writes it, so a factory-made patient reads
        ''' Nothing here until something assigns it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Anrede As String
        ''' <summary>
        ''' Plain String property with the shared change test. Nothing in this class trims,
        ''' validates or limits the text.
        ''' </summary>
        Public Property Anrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored reference. Strings cannot be changed in place, so no copy is
                ' needed, unlike RowVersion.
                Return Me._Anrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Object.Equals compares strings by value and case. "Dr" over "Dr" raises nothing,
                ' but "" over Nothing, or "DR" over "Dr", counts as a change.
                If Object.Equals(Me.Anrede, value) = False Then
                    ' Storing first means a ___OnPropertyChanged handler that reads Anrede already
                    ' sees, say, "Dr" where it saw Nothing before.
                    Me._Anrede = value
                    ' Base entity first, bindings second. The same text assigned twice reaches
                    ' each channel once.
                    Me.OnAnredeChanged()
                    ' Raised after the base entity's notification, and only when the text differs
                    ' from what was stored.
                    Me.OnPropertyChanged("Anrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Anrede" to the base entity. The string matches the property name, the field
        ''' name without its underscore, and the part of this routine's name between On and Changed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnAnredeChanged()
            Me.___OnPropertyChanged("Anrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for Titel. It starts as Nothing and CreatePatient leaves it so.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Titel As String
        ''' <summary>
        ''' String property. Empty text and Nothing are distinct values, so clearing a title with ""
        ''' and clearing it with Nothing leave different states behind.
        ''' </summary>
        Public Property Titel As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Titel
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' The comparison is ordinal and exact. "Dr" over "Dr " with a trailing space
                ' counts as a change and raises both notifications, since nothing trims the value
                ' first.
                If Object.Equals(Me.Titel, value) = False Then
                    ' The new title is in place before anyone is notified.
                    Me._Titel = value
                    ' If a handler reached through this call sets Titel again, that inner
                    ' assignment runs its own full change test and notifications before this outer
                    ' call continues to PropertyChanged.
                    Me.OnTitelChanged()
                    Me.OnPropertyChanged("Titel")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Titel" to the base entity. Only the Titel setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnTitelChanged()
            Me.___OnPropertyChanged("Titel")
        End Sub
        
        ''' <summary>
        ''' Backing field for Briefanrede. Nothing by default; CreatePatient does not set it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Briefanrede As String
        ''' <summary>
        ''' String property with no length limit in this class: a very long text that differs from
        ''' the stored one is stored whole and notified.
        ''' </summary>
        Public Property Briefanrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Briefanrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Compares the stored text with the new one character by character. "Herr" over
                ' "Herr" raises nothing; "Herr" over "herr" raises both notifications.
                If Object.Equals(Me.Briefanrede, value) = False Then
                    Me._Briefanrede = value
                    ' The base entity hears "Briefanrede" first, and bindings hear it next through
                    ' PropertyChanged.
                    Me.OnBriefanredeChanged()
                    Me.OnPropertyChanged("Briefanrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Briefanrede" to the base entity. Called only after _Briefanrede already holds
        ''' the new text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnBriefanredeChanged()
            Me.___OnPropertyChanged("Briefanrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for Nachname, one of the four fields CreatePatient fills. It holds Nothing
        ''' only until the factory or another caller passes non-Nothing text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Nachname As String
        ''' <summary>
        ''' Nachname is one of the four values CreatePatient takes. Nothing is accepted here all the
        ''' same.
        ''' </summary>
        Public Property Nachname As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns exactly what was stored, Nothing included. No default text is
                ' substituted.
                Return Me._Nachname
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Nothing over Nothing is equal and raises nothing. "" over Nothing differs and
                ' raises both notifications.
                If Object.Equals(Me.Nachname, value) = False Then
                    ' Stored first, so a handler comparing Nachname with other fields already
                    ' works with the new text.
                    Me._Nachname = value
                    Me.OnNachnameChanged()
                    Me.OnPropertyChanged("Nachname")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Nachname" to the base entity. CreatePatient reaches this routine too, through
        ''' the setter, whenever it passes non-Nothing text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnNachnameChanged()
            Me.___OnPropertyChanged("Nachname")
        End Sub
        
        ''' <summary>
        ''' Backing field for Vorname. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Vorname As String
        ''' <summary>
        ''' String property kept apart from e_Vorname; setting one never raises the other's name.
        ''' </summary>
        Public Property Vorname As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Vorname
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Two different String instances with the same characters compare equal here,
                ' since Object.Equals uses String's value comparison, so rebuilding the same text
                ' raises nothing.
                If Object.Equals(Me.Vorname, value) = False Then
                    ' Written before both notifications, so every handler of either channel reads
                    ' the new first name.
                    Me._Vorname = value
                    ' A handler that assigns Vorname back to its old value during this call
                    ' triggers a second full change, and listeners receive two events in a row,
                    ' the last one holding the old value.
                    Me.OnVornameChanged()
                    Me.OnPropertyChanged("Vorname")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Vorname" to the base entity. Only the Vorname setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnVornameChanged()
            Me.___OnPropertyChanged("Vorname")
        End Sub
        
        ''' <summary>
        ''' Backing field for Adresse. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse As String
        ''' <summary>
        ''' String property. Line breaks are kept as given: text ending in vbCrLf and the same text
        ''' ending in vbLf are two different values.
        ''' </summary>
        Public Property Adresse As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Adresse
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' The change test sees every character, including control characters, so switching
                ' line endings alone raises both notifications.
                If Object.Equals(Me.Adresse, value) = False Then
                    Me._Adresse = value
                    Me.OnAdresseChanged()
                    ' Bindings learn of the new address last, once the base entity already has.
                    Me.OnPropertyChanged("Adresse")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Adresse" to the base entity. It is kept apart from the Adresse1 routine, so
        ''' changing one address line never notifies the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnAdresseChanged()
            Me.___OnPropertyChanged("Adresse")
        End Sub
        
        ''' <summary>
        ''' Backing field for Adresse1, separate from _Adresse. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse1 As String
        ''' <summary>
        ''' Independent of Adresse. Copying Adresse into Adresse1 raises only "Adresse1", and only
        ''' if the texts differ.
        ''' </summary>
        Public Property Adresse1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Adresse1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Same exact test as Adresse: "" and Nothing are different, and so are texts
                ' differing only in letter case.
                If Object.Equals(Me.Adresse1, value) = False Then
                    Me._Adresse1 = value
                    Me.OnAdresse1Changed()
                    ' Raised once per real change, after the base entity has heard "Adresse1".
                    Me.OnPropertyChanged("Adresse1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Adresse1" to the base entity, called only from the Adresse1 setter.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnAdresse1Changed()
            Me.___OnPropertyChanged("Adresse1")
        End Sub
        
        ''' <summary>
        ''' Backing field for Tel_Privat. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tel_Privat As String
        ''' <summary>
        ''' String property with no format check. "+12" and "+1 2" are different values here, and
        ''' both are accepted.
        ''' </summary>
        Public Property Tel_Privat As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Tel_Privat
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Only an exact character match counts as no change, so reformatting the same
                ' number with spaces or dashes raises both notifications.
                If Object.Equals(Me.Tel_Privat, value) = False Then
                    Me._Tel_Privat = value
                    Me.OnTel_PrivatChanged()
                    ' The PropertyChanged event fires after OnTel_PrivatChanged returns; a throw
                    ' in that routine stops it.
                    Me.OnPropertyChanged("Tel_Privat")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Tel_Privat" to the base entity. Its caller is the Tel_Privat setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnTel_PrivatChanged()
            Me.___OnPropertyChanged("Tel_Privat")
        End Sub
        
        ''' <summary>
        ''' Backing field for Tel_Geschäft. The non-ASCII letter appears identically in the field,
        ''' the property, the routine, the notification string and the interface member; they must
        ''' stay spelt the same.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tel_Geschäft As String
        ''' <summary>
        ''' String property with the shared exact change test and no format check.
        ''' </summary>
        Public Property Tel_Geschäft As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Tel_Geschäft
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Ordinal comparison does not normalise Unicode, so a value typed with a
                ' precomposed letter and one typed with a base letter plus a combining mark differ
                ' and raise both notifications.
                If Object.Equals(Me.Tel_Geschäft, value) = False Then
                    ' Stored before anyone is told, so both channels see the new text.
                    Me._Tel_Geschäft = value
                    Me.OnTel_GeschäftChanged()
                    Me.OnPropertyChanged("Tel_Geschäft")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Tel_Geschäft" to the base entity. The string must keep the same letter form as
        ''' the property name for the match to hold.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnTel_GeschäftChanged()
            Me.___OnPropertyChanged("Tel_Geschäft")
        End Sub
        
        ''' <summary>
        ''' Backing field for Fax. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Fax As String
        ''' <summary>
        ''' String property with the shared exact change test; no format or length check.
        ''' </summary>
        Public Property Fax As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Fax
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Equal text, including equal Nothing, returns at once with no side effects at
                ' all.
                If Object.Equals(Me.Fax, value) = False Then
                    Me._Fax = value
                    ' If the base entity's handling throws here, _Fax already holds the new text,
                    ' but bindings never receive "Fax" through PropertyChanged.
                    Me.OnFaxChanged()
                    Me.OnPropertyChanged("Fax")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Fax" to the base entity. Only the Fax setter calls it, after storing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFaxChanged()
            Me.___OnPropertyChanged("Fax")
        End Sub
        
        ''' <summary>
        ''' Backing field for Handy. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Handy As String
        ''' <summary>
        ''' String property, independent of the e_Handy and ag_Handy fields; each raises only its
        ''' own name.
        ''' </summary>
        Public Property Handy As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Handy
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' A leading or trailing space makes the text different, so " 123" over "123" is a
                ' change.
                If Object.Equals(Me.Handy, value) = False Then
                    ' Written first; both notifications that follow report a value already stored.
                    Me._Handy = value
                    Me.OnHandyChanged()
                    Me.OnPropertyChanged("Handy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Handy" to the base entity from the Handy setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnHandyChanged()
            Me.___OnPropertyChanged("Handy")
        End Sub
        
        ''' <summary>
        ''' Backing field for Email. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Email As String
        ''' <summary>
        ''' String property. Nothing in this class checks the text's form; any string is accepted.
        ''' </summary>
        Public Property Email As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Email
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison: "Ab" over "ab" raises both notifications even
                ' where the two would be treated alike elsewhere.
                If Object.Equals(Me.Email, value) = False Then
                    Me._Email = value
                    Me.OnEmailChanged()
                    ' Bindings hear "Email" after the base entity has.
                    Me.OnPropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Email" to the base entity, only after a real change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnEmailChanged()
            Me.___OnPropertyChanged("Email")
        End Sub
        
        ''' <summary>
        ''' Backing field for Geb_Datum. A Date? that starts as Nothing, not as a default date.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Geb_Datum As Date?
        ''' <summary>
        ''' Nullable Date property. Nothing and Date.MinValue are different values here.
        ''' </summary>
        Public Property Geb_Datum As Date?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored Date? as it is, Nothing included; no conversion or time-zone
                ' shift is applied.
                Return Me._Geb_Datum
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Date?)
                ' Both sides are boxed. Nothing over Nothing is equal; a date over Nothing, or
                ' Nothing over a date, is a change. Two dates are equal only with the same ticks,
                ' so the same day at another time of day counts as a change.
                If Object.Equals(Me.Geb_Datum, value) = False Then
                    ' DateTime equality ignores Kind, so a Utc and a Local value with the same
                    ' ticks compare equal and never reach this line.
                    Me._Geb_Datum = value
                    Me.OnGeb_DatumChanged()
                    ' Raised after the base entity has heard "Geb_Datum", and only when the boxed
                    ' dates differ.
                    Me.OnPropertyChanged("Geb_Datum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Geb_Datum" to the base entity. Only the Geb_Datum setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnGeb_DatumChanged()
            Me.___OnPropertyChanged("Geb_Datum")
        End Sub
        
        ''' <summary>
        ''' Backing field for Beruf. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Beruf As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Beruf As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Beruf
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "" over Nothing counts as a change, so a form that writes empty text into an
                ' untouched field raises both notifications.
                If Object.Equals(Me.Beruf, value) = False Then
                    Me._Beruf = value
                    Me.OnBerufChanged()
                    Me.OnPropertyChanged("Beruf")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Beruf" to the base entity. Called only after _Beruf holds the new text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnBerufChanged()
            Me.___OnPropertyChanged("Beruf")
        End Sub
        
        ''' <summary>
        ''' Backing field for Soz_Vers_Nr. It is a String, so leading zeros and separators are kept
        ''' exactly as entered.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Soz_Vers_Nr As String
        ''' <summary>
        ''' Being text, not a number, "012" and "12" are two different values here.
        ''' </summary>
        Public Property Soz_Vers_Nr As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Soz_Vers_Nr
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Compared as text: "012" over "12" raises both notifications, and no numeric
                ' equality is applied.
                If Object.Equals(Me.Soz_Vers_Nr, value) = False Then
                    ' Stored as given, with no formatting or trimming.
                    Me._Soz_Vers_Nr = value
                    Me.OnSoz_Vers_NrChanged()
                    Me.OnPropertyChanged("Soz_Vers_Nr")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Soz_Vers_Nr" to the base entity, from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnSoz_Vers_NrChanged()
            Me.___OnPropertyChanged("Soz_Vers_Nr")
        End Sub
        
        ''' <summary>
        ''' Backing field for Diangnose1. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Diangnose1 As String
        ''' <summary>
        ''' The spelling Diangnose1 appears in the field, the notification strings and the
        ''' IImplementation member. All of them must stay the same.
        ''' </summary>
        Public Property Diangnose1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored text directly.
                Return Me._Diangnose1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' The same exact test as every other String property: a change of case or
                ' whitespace is a change.
                If Object.Equals(Me.Diangnose1, value) = False Then
                    ' Written before the two notifications, so handlers read the new text.
                    Me._Diangnose1 = value
                    Me.OnDiangnose1Changed()
                    Me.OnPropertyChanged("Diangnose1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Diangnose1" to the base entity; the spelling must equal the property's.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnDiangnose1Changed()
            Me.___OnPropertyChanged("Diangnose1")
        End Sub
        
        ''' <summary>
        ''' Backing field for Diagnose2, spelt differently from Diangnose1. Code that loops over
        ''' these names must use each one as written.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Diagnose2 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Diagnose2 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Diagnose2
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Nothing over Nothing is equal and raises nothing. Any non-Nothing text over
                ' Nothing is a change.
                If Object.Equals(Me.Diagnose2, value) = False Then
                    Me._Diagnose2 = value
                    Me.OnDiagnose2Changed()
                    Me.OnPropertyChanged("Diagnose2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Diagnose2" to the base entity. Only the Diagnose2 setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnDiagnose2Changed()
            Me.___OnPropertyChanged("Diagnose2")
        End Sub
        
        ''' <summary>
        ''' Backing field for Diagnose3. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Diagnose3 As String
        ''' <summary>
        ''' String property, independent of Diagnose2 and Diagnose4; each raises only its own name.
        ''' </summary>
        Public Property Diagnose3 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Diagnose3
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact ordinal comparison; no trimming or case folding happens before it.
                If Object.Equals(Me.Diagnose3, value) = False Then
                    Me._Diagnose3 = value
                    Me.OnDiagnose3Changed()
                    Me.OnPropertyChanged("Diagnose3")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Diagnose3" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnDiagnose3Changed()
            Me.___OnPropertyChanged("Diagnose3")
        End Sub
        
        ''' <summary>
        ''' Backing field for Diagnose4. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Diagnose4 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Diagnose4 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Diagnose4
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Moving text from Diagnose3 into Diagnose4 raises "Diagnose4" only if the texts
                ' differ; Diagnose3 is untouched.
                If Object.Equals(Me.Diagnose4, value) = False Then
                    Me._Diagnose4 = value
                    Me.OnDiagnose4Changed()
                    Me.OnPropertyChanged("Diagnose4")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Diagnose4" to the base entity. Only the Diagnose4 setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnDiagnose4Changed()
            Me.___OnPropertyChanged("Diagnose4")
        End Sub
        
        ''' <summary>
        ''' Backing field for Exitus. A Boolean? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Exitus As Boolean?
        ''' <summary>
        ''' Three states: True, False and Nothing. Going from Nothing to False counts as a change
        ''' and raises both notifications.
        ''' </summary>
        Public Property Exitus As Boolean?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the three-state value as it is. Callers testing it with If must handle
                ' Nothing separately, since Nothing is neither True nor False.
                Return Me._Exitus
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Boolean?)
                ' Boxed Boolean? values compare by value: True over True is skipped, False over
                ' True is a change.
                If Object.Equals(Me.Exitus, value) = False Then
                    Me._Exitus = value
                    ' The base entity hears "Exitus" after the new state is stored.
                    Me.OnExitusChanged()
                    Me.OnPropertyChanged("Exitus")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Exitus" to the base entity. Only the Exitus setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnExitusChanged()
            Me.___OnPropertyChanged("Exitus")
        End Sub
        
        ''' <summary>
        ''' Backing field for Eltern_Adresse_Verwenden. A Boolean? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Eltern_Adresse_Verwenden As Boolean?
        ''' <summary>
        ''' Three-state property. Nothing in this class copies address fields when it changes; it
        ''' only stores the flag and notifies.
        ''' </summary>
        Public Property Eltern_Adresse_Verwenden As Boolean?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns Nothing until a value is set; no default of False is substituted.
                Return Me._Eltern_Adresse_Verwenden
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Boolean?)
                ' Nothing, False and True are three distinct values here. Nothing to False is a
                ' change.
                If Object.Equals(Me.Eltern_Adresse_Verwenden, value) = False Then
                    ' Stored first, so a handler reacting to the flag already reads the new state.
                    Me._Eltern_Adresse_Verwenden = value
                    Me.OnEltern_Adresse_VerwendenChanged()
                    Me.OnPropertyChanged("Eltern_Adresse_Verwenden")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Eltern_Adresse_Verwenden" to the base entity, after a real change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnEltern_Adresse_VerwendenChanged()
            Me.___OnPropertyChanged("Eltern_Adresse_Verwenden")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Anrede. It starts as Nothing and is separate from _Anrede.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Anrede As String
        ''' <summary>
        ''' String property. Setting e_Anrede never raises "Anrede", and setting Anrede never raises
        ''' this one.
        ''' </summary>
        Public Property e_Anrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Anrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison; "" and Nothing differ.
                If Object.Equals(Me.e_Anrede, value) = False Then
                    Me._e_Anrede = value
                    ' The routine's name is "On" followed by "e_Anrede" and "Changed", which is
                    ' why it reads One_AnredeChanged.
                    Me.One_AnredeChanged()
                    Me.OnPropertyChanged("e_Anrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Anrede" to the base entity. The string keeps the lower-case e and the
        ''' underscore of the property name.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_AnredeChanged()
            Me.___OnPropertyChanged("e_Anrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Titel. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Titel As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property e_Titel As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Titel
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "Dr" over "Dr" raises nothing; "Dr." over "Dr" is a change.
                If Object.Equals(Me.e_Titel, value) = False Then
                    Me._e_Titel = value
                    ' Routine name built as "On" plus "e_Titel" plus "Changed".
                    Me.One_TitelChanged()
                    Me.OnPropertyChanged("e_Titel")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Titel" to the base entity. Only the e_Titel setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_TitelChanged()
            Me.___OnPropertyChanged("e_Titel")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Briefanrede. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Briefanrede As String
        ''' <summary>
        ''' String property, independent of Briefanrede.
        ''' </summary>
        Public Property e_Briefanrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Briefanrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' An exact character match is the only case that raises nothing.
                If Object.Equals(Me.e_Briefanrede, value) = False Then
                    Me._e_Briefanrede = value
                    Me.One_BriefanredeChanged()
                    Me.OnPropertyChanged("e_Briefanrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Briefanrede" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_BriefanredeChanged()
            Me.___OnPropertyChanged("e_Briefanrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Vorname. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Vorname As String
        ''' <summary>
        ''' String property, kept apart from Vorname; each raises only its own name.
        ''' </summary>
        Public Property e_Vorname As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Vorname
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' A trailing space makes the text differ and raises both notifications.
                If Object.Equals(Me.e_Vorname, value) = False Then
                    Me._e_Vorname = value
                    Me.One_VornameChanged()
                    Me.OnPropertyChanged("e_Vorname")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Vorname" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_VornameChanged()
            Me.___OnPropertyChanged("e_Vorname")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Name. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Name As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property e_Name As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Name
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Nothing over Nothing is skipped; any other difference, letter case included, is
                ' a change.
                If Object.Equals(Me.e_Name, value) = False Then
                    Me._e_Name = value
                    Me.One_NameChanged()
                    Me.OnPropertyChanged("e_Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Name" to the base entity. Only the e_Name setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_NameChanged()
            Me.___OnPropertyChanged("e_Name")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Adresse. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Adresse As String
        ''' <summary>
        ''' String property, independent of Adresse and ag_Adresse.
        ''' </summary>
        Public Property e_Adresse As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Adresse
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Line endings and spaces count, as for Adresse; no normalisation happens first.
                If Object.Equals(Me.e_Adresse, value) = False Then
                    Me._e_Adresse = value
                    Me.One_AdresseChanged()
                    Me.OnPropertyChanged("e_Adresse")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Adresse" to the base entity, after _e_Adresse holds the new text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_AdresseChanged()
            Me.___OnPropertyChanged("e_Adresse")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Adresse1. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Adresse1 As String
        ''' <summary>
        ''' String property, separate from e_Adresse; each raises only its own name.
        ''' </summary>
        Public Property e_Adresse1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Adresse1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact ordinal comparison decides whether anything is stored or raised.
                If Object.Equals(Me.e_Adresse1, value) = False Then
                    Me._e_Adresse1 = value
                    Me.One_Adresse1Changed()
                    Me.OnPropertyChanged("e_Adresse1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Adresse1" to the base entity. Only the e_Adresse1 setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_Adresse1Changed()
            Me.___OnPropertyChanged("e_Adresse1")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Tel_Privat. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Tel_Privat As String
        ''' <summary>
        ''' String property with no format check.
        ''' </summary>
        Public Property e_Tel_Privat As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Tel_Privat
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "+12" over "+1 2" is a change; the texts are compared exactly.
                If Object.Equals(Me.e_Tel_Privat, value) = False Then
                    Me._e_Tel_Privat = value
                    Me.One_Tel_PrivatChanged()
                    Me.OnPropertyChanged("e_Tel_Privat")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Tel_Privat" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_Tel_PrivatChanged()
            Me.___OnPropertyChanged("e_Tel_Privat")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Tel_Ges. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Tel_Ges As String
        ''' <summary>
        ''' String property. Its name differs from Tel_Geschäft, and code pairing the two must use
        ''' each name as written.
        ''' </summary>
        Public Property e_Tel_Ges As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Tel_Ges
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact comparison; any character difference raises both notifications.
                If Object.Equals(Me.e_Tel_Ges, value) = False Then
                    Me._e_Tel_Ges = value
                    Me.One_Tel_GesChanged()
                    Me.OnPropertyChanged("e_Tel_Ges")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Tel_Ges" to the base entity, after a real change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_Tel_GesChanged()
            Me.___OnPropertyChanged("e_Tel_Ges")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Fax. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Fax As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property e_Fax As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Fax
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Equal text returns at once with no side effects.
                If Object.Equals(Me.e_Fax, value) = False Then
                    Me._e_Fax = value
                    Me.One_FaxChanged()
                    Me.OnPropertyChanged("e_Fax")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Fax" to the base entity. Only the e_Fax setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_FaxChanged()
            Me.___OnPropertyChanged("e_Fax")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Handy. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Handy As String
        ''' <summary>
        ''' String property, independent of Handy and ag_Handy.
        ''' </summary>
        Public Property e_Handy As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Handy
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' A leading space makes the text differ and raises both notifications.
                If Object.Equals(Me.e_Handy, value) = False Then
                    Me._e_Handy = value
                    Me.One_HandyChanged()
                    Me.OnPropertyChanged("e_Handy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Handy" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_HandyChanged()
            Me.___OnPropertyChanged("e_Handy")
        End Sub
        
        ''' <summary>
        ''' Backing field for e_Email. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Email As String
        ''' <summary>
        ''' String property with no format check.
        ''' </summary>
        Public Property e_Email As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._e_Email
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Case-sensitive comparison: texts differing only in letter case count as a
                ' change.
                If Object.Equals(Me.e_Email, value) = False Then
                    Me._e_Email = value
                    Me.One_EmailChanged()
                    Me.OnPropertyChanged("e_Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "e_Email" to the base entity, after _e_Email is stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub One_EmailChanged()
            Me.___OnPropertyChanged("e_Email")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_Datum. A Date? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_Datum As Date?
        ''' <summary>
        ''' Nullable Date property. Nothing here links it to Recall_Zeit or Recall_letzter_Termin;
        ''' each is stored and notified on its own.
        ''' </summary>
        Public Property Recall_Datum As Date?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored Date? unchanged, Nothing included.
                Return Me._Recall_Datum
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Date?)
                ' Nothing over Nothing is skipped. Any other pair of differing dates, time of day
                ' included, is a change.
                If Object.Equals(Me.Recall_Datum, value) = False Then
                    ' Dates with equal ticks but different Kind never reach this line, because
                    ' DateTime equality ignores Kind.
                    Me._Recall_Datum = value
                    Me.OnRecall_DatumChanged()
                    Me.OnPropertyChanged("Recall_Datum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_Datum" to the base entity. Only the Recall_Datum setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_DatumChanged()
            Me.___OnPropertyChanged("Recall_Datum")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_Zeit. It is a String, not a Date, and starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_Zeit As String
        ''' <summary>
        ''' Held as text, so no time parsing happens here.
        ''' </summary>
        Public Property Recall_Zeit As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Recall_Zeit
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Compared as text: "9:00" over "09:00" is a change even though both could be read
                ' as the same time.
                If Object.Equals(Me.Recall_Zeit, value) = False Then
                    Me._Recall_Zeit = value
                    Me.OnRecall_ZeitChanged()
                    Me.OnPropertyChanged("Recall_Zeit")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_Zeit" to the base entity, after a real change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_ZeitChanged()
            Me.___OnPropertyChanged("Recall_Zeit")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_Typ. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_Typ As String
        ''' <summary>
        ''' String property. Any text is accepted; no list of allowed values is checked in this
        ''' class.
        ''' </summary>
        Public Property Recall_Typ As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Recall_Typ
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison decides whether anything happens.
                If Object.Equals(Me.Recall_Typ, value) = False Then
                    Me._Recall_Typ = value
                    Me.OnRecall_TypChanged()
                    Me.OnPropertyChanged("Recall_Typ")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_Typ" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_TypChanged()
            Me.___OnPropertyChanged("Recall_Typ")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_Periode_in_Tagen. An Integer? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_Periode_in_Tagen As Integer?
        ''' <summary>
        ''' Nothing and 0 are different values. Going from Nothing to 0 raises both notifications.
        ''' </summary>
        Public Property Recall_Periode_in_Tagen As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the stored Integer? as it is; callers must handle Nothing before doing
                ' arithmetic with it.
                Return Me._Recall_Periode_in_Tagen
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' No range check: -5 or 0 is stored like any other number. 30 over 30 raises
                ' nothing.
                If Object.Equals(Me.Recall_Periode_in_Tagen, value) = False Then
                    Me._Recall_Periode_in_Tagen = value
                    ' Base entity first, then bindings, once the new number is stored.
                    Me.OnRecall_Periode_in_TagenChanged()
                    Me.OnPropertyChanged("Recall_Periode_in_Tagen")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_Periode_in_Tagen" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_Periode_in_TagenChanged()
            Me.___OnPropertyChanged("Recall_Periode_in_Tagen")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_wie_oft. An Integer? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_wie_oft As Integer?
        ''' <summary>
        ''' Nullable Integer property with no range check in this class.
        ''' </summary>
        Public Property Recall_wie_oft As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Recall_wie_oft
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Nothing and 0 are different values. Going from Nothing to 0 raises both
                ' notifications.
                If Object.Equals(Me.Recall_wie_oft, value) = False Then
                    ' Reached for a real change only, for example Nothing to 3 or 3 to 4.
                    Me._Recall_wie_oft = value
                    Me.OnRecall_wie_oftChanged()
                    Me.OnPropertyChanged("Recall_wie_oft")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_wie_oft" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_wie_oftChanged()
            Me.___OnPropertyChanged("Recall_wie_oft")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_letzter_Termin. A Date? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_letzter_Termin As Date?
        ''' <summary>
        ''' Nullable Date property, independent of Recall_Datum; each raises only its own name.
        ''' </summary>
        Public Property Recall_letzter_Termin As Date?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Recall_letzter_Termin
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Date?)
                ' Nothing over Nothing is equal. A date over Nothing, or the same day at another
                ' time, is a change; equal ticks with a different Kind are not.
                If Object.Equals(Me.Recall_letzter_Termin, value) = False Then
                    Me._Recall_letzter_Termin = value
                    Me.OnRecall_letzter_TerminChanged()
                    Me.OnPropertyChanged("Recall_letzter_Termin")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_letzter_Termin" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_letzter_TerminChanged()
            Me.___OnPropertyChanged("Recall_letzter_Termin")
        End Sub
        
        ''' <summary>
        ''' Backing field for Recall_wie. An Integer? that starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Recall_wie As Integer?
        ''' <summary>
        ''' Nullable Integer property. Nothing in this class restricts which numbers are accepted.
        ''' </summary>
        Public Property Recall_wie As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Recall_wie
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Nothing and 0 are different values. Going from Nothing to 0 raises both
                ' notifications.
                If Object.Equals(Me.Recall_wie, value) = False Then
                    ' Stored first, so both notifications report the new number.
                    Me._Recall_wie = value
                    Me.OnRecall_wieChanged()
                    Me.OnPropertyChanged("Recall_wie")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Recall_wie" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnRecall_wieChanged()
            Me.___OnPropertyChanged("Recall_wie")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Anrede. It starts as Nothing and is separate from _Anrede and
        ''' _e_Anrede.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Anrede As String
        ''' <summary>
        ''' String property. The three Anrede properties raise only their own names.
        ''' </summary>
        Public Property ag_Anrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Anrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison; "" and Nothing differ.
                If Object.Equals(Me.ag_Anrede, value) = False Then
                    Me._ag_Anrede = value
                    ' Routine name built as "On" plus "ag_Anrede" plus "Changed".
                    Me.Onag_AnredeChanged()
                    Me.OnPropertyChanged("ag_Anrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Anrede" to the base entity. Only the ag_Anrede setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_AnredeChanged()
            Me.___OnPropertyChanged("ag_Anrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Titel. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Titel As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property ag_Titel As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Titel
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "Dr" over "Dr " is a change because the texts are not trimmed first.
                If Object.Equals(Me.ag_Titel, value) = False Then
                    Me._ag_Titel = value
                    Me.Onag_TitelChanged()
                    Me.OnPropertyChanged("ag_Titel")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Titel" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_TitelChanged()
            Me.___OnPropertyChanged("ag_Titel")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Briefanrede. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Briefanrede As String
        ''' <summary>
        ''' String property, independent of Briefanrede and e_Briefanrede.
        ''' </summary>
        Public Property ag_Briefanrede As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Briefanrede
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Any character difference raises both notifications; an exact match raises none.
                If Object.Equals(Me.ag_Briefanrede, value) = False Then
                    Me._ag_Briefanrede = value
                    Me.Onag_BriefanredeChanged()
                    Me.OnPropertyChanged("ag_Briefanrede")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Briefanrede" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_BriefanredeChanged()
            Me.___OnPropertyChanged("ag_Briefanrede")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Name. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Name As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property ag_Name As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Name
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Letter case counts, so "ab" over "Ab" is a change.
                If Object.Equals(Me.ag_Name, value) = False Then
                    Me._ag_Name = value
                    Me.Onag_NameChanged()
                    Me.OnPropertyChanged("ag_Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Name" to the base entity. Only the ag_Name setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_NameChanged()
            Me.___OnPropertyChanged("ag_Name")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_vorname, with a lower-case v. The field, property, routine,
        ''' notification string and interface member all use that same spelling.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_vorname As String
        ''' <summary>
        ''' String property. Its name differs in case from Vorname and e_Vorname; lookups by name
        ''' must keep the lower-case v.
        ''' </summary>
        Public Property ag_vorname As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_vorname
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact comparison; Nothing over Nothing raises nothing.
                If Object.Equals(Me.ag_vorname, value) = False Then
                    Me._ag_vorname = value
                    Me.Onag_vornameChanged()
                    Me.OnPropertyChanged("ag_vorname")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_vorname" to the base entity. The string must keep the lower-case v to match
        ''' the property.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_vornameChanged()
            Me.___OnPropertyChanged("ag_vorname")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Adresse. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Adresse As String
        ''' <summary>
        ''' String property, independent of Adresse and e_Adresse.
        ''' </summary>
        Public Property ag_Adresse As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Adresse
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Line endings and spaces count in the comparison, as for Adresse.
                If Object.Equals(Me.ag_Adresse, value) = False Then
                    Me._ag_Adresse = value
                    Me.Onag_AdresseChanged()
                    Me.OnPropertyChanged("ag_Adresse")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Adresse" to the base entity, after _ag_Adresse is stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_AdresseChanged()
            Me.___OnPropertyChanged("ag_Adresse")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Adresse1. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Adresse1 As String
        ''' <summary>
        ''' String property, separate from ag_Adresse; each raises only its own name.
        ''' </summary>
        Public Property ag_Adresse1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Adresse1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact ordinal comparison decides whether anything is stored or raised.
                If Object.Equals(Me.ag_Adresse1, value) = False Then
                    Me._ag_Adresse1 = value
                    Me.Onag_Adresse1Changed()
                    Me.OnPropertyChanged("ag_Adresse1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Adresse1" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_Adresse1Changed()
            Me.___OnPropertyChanged("ag_Adresse1")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Tel1. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Tel1 As String
        ''' <summary>
        ''' String property with no format check.
        ''' </summary>
        Public Property ag_Tel1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Tel1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Reformatting the same number with spaces counts as a change.
                If Object.Equals(Me.ag_Tel1, value) = False Then
                    Me._ag_Tel1 = value
                    Me.Onag_Tel1Changed()
                    Me.OnPropertyChanged("ag_Tel1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Tel1" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_Tel1Changed()
            Me.___OnPropertyChanged("ag_Tel1")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Tel2. It starts as Nothing, separate from ag_Tel1.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Tel2 As String
        ''' <summary>
        ''' String property. Moving a number from ag_Tel1 to ag_Tel2 raises only "ag_Tel2" here;
        ''' ag_Tel1 is untouched.
        ''' </summary>
        Public Property ag_Tel2 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Tel2
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact comparison; "" over Nothing is a change.
                If Object.Equals(Me.ag_Tel2, value) = False Then
                    Me._ag_Tel2 = value
                    Me.Onag_Tel2Changed()
                    Me.OnPropertyChanged("ag_Tel2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Tel2" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_Tel2Changed()
            Me.___OnPropertyChanged("ag_Tel2")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Fax. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Fax As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property ag_Fax As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Fax
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Equal text, including equal Nothing, returns at once with no side effects.
                If Object.Equals(Me.ag_Fax, value) = False Then
                    Me._ag_Fax = value
                    Me.Onag_FaxChanged()
                    Me.OnPropertyChanged("ag_Fax")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Fax" to the base entity. Only the ag_Fax setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_FaxChanged()
            Me.___OnPropertyChanged("ag_Fax")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Handy. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Handy As String
        ''' <summary>
        ''' String property, independent of Handy and e_Handy.
        ''' </summary>
        Public Property ag_Handy As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Handy
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' A leading or trailing space makes the text differ and raises both notifications.
                If Object.Equals(Me.ag_Handy, value) = False Then
                    Me._ag_Handy = value
                    Me.Onag_HandyChanged()
                    Me.OnPropertyChanged("ag_Handy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Handy" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_HandyChanged()
            Me.___OnPropertyChanged("ag_Handy")
        End Sub
        
        ''' <summary>
        ''' Backing field for ag_Email. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Email As String
        ''' <summary>
        ''' String property with no format check.
        ''' </summary>
        Public Property ag_Email As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._ag_Email
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Case-sensitive comparison; texts differing only in letter case count as a
                ' change.
                If Object.Equals(Me.ag_Email, value) = False Then
                    Me._ag_Email = value
                    Me.Onag_EmailChanged()
                    Me.OnPropertyChanged("ag_Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "ag_Email" to the base entity, after _ag_Email is stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub Onag_EmailChanged()
            Me.___OnPropertyChanged("ag_Email")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei1, first of twelve numbered String fields. Each is stored and
        ''' notified on its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei1 As String
        ''' <summary>
        ''' String property with the shared exact change test. The twelve Frei properties share no
        ''' code; each has its own field, setter and routine.
        ''' </summary>
        Public Property Frei1 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "" over Nothing is a change; equal text is not.
                If Object.Equals(Me.Frei1, value) = False Then
                    Me._Frei1 = value
                    Me.OnFrei1Changed()
                    Me.OnPropertyChanged("Frei1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei1" to the base entity. Only the Frei1 setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei1Changed()
            Me.___OnPropertyChanged("Frei1")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei2. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei2 As String
        ''' <summary>
        ''' String property, independent of the other Frei fields.
        ''' </summary>
        Public Property Frei2 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei2
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison.
                If Object.Equals(Me.Frei2, value) = False Then
                    Me._Frei2 = value
                    Me.OnFrei2Changed()
                    Me.OnPropertyChanged("Frei2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei2" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei2Changed()
            Me.___OnPropertyChanged("Frei2")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei3. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei3 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei3 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei3
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Any character difference raises both notifications.
                If Object.Equals(Me.Frei3, value) = False Then
                    Me._Frei3 = value
                    Me.OnFrei3Changed()
                    Me.OnPropertyChanged("Frei3")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei3" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei3Changed()
            Me.___OnPropertyChanged("Frei3")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei4. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei4 As String
        ''' <summary>
        ''' String property; setting it raises "Frei4" and no other name.
        ''' </summary>
        Public Property Frei4 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei4
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Nothing over Nothing is skipped; anything else that differs is stored.
                If Object.Equals(Me.Frei4, value) = False Then
                    Me._Frei4 = value
                    Me.OnFrei4Changed()
                    Me.OnPropertyChanged("Frei4")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei4" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei4Changed()
            Me.___OnPropertyChanged("Frei4")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei5. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei5 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei5 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei5
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Trailing spaces count, so "a " over "a" is a change.
                If Object.Equals(Me.Frei5, value) = False Then
                    Me._Frei5 = value
                    Me.OnFrei5Changed()
                    Me.OnPropertyChanged("Frei5")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei5" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei5Changed()
            Me.___OnPropertyChanged("Frei5")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei6. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei6 As String
        ''' <summary>
        ''' String property, independent of the other Frei fields.
        ''' </summary>
        Public Property Frei6 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei6
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact ordinal comparison decides whether anything happens.
                If Object.Equals(Me.Frei6, value) = False Then
                    Me._Frei6 = value
                    Me.OnFrei6Changed()
                    Me.OnPropertyChanged("Frei6")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei6" to the base entity, after _Frei6 is stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei6Changed()
            Me.___OnPropertyChanged("Frei6")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei7. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei7 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei7 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei7
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Letter case counts in the comparison.
                If Object.Equals(Me.Frei7, value) = False Then
                    Me._Frei7 = value
                    Me.OnFrei7Changed()
                    Me.OnPropertyChanged("Frei7")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei7" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei7Changed()
            Me.___OnPropertyChanged("Frei7")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei8. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei8 As String
        ''' <summary>
        ''' String property; setting it raises "Frei8" only.
        ''' </summary>
        Public Property Frei8 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei8
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Equal text returns at once with no side effects.
                If Object.Equals(Me.Frei8, value) = False Then
                    Me._Frei8 = value
                    Me.OnFrei8Changed()
                    Me.OnPropertyChanged("Frei8")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei8" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei8Changed()
            Me.___OnPropertyChanged("Frei8")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei9. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei9 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei9 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei9
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' "" over Nothing is a change; Nothing over Nothing is not.
                If Object.Equals(Me.Frei9, value) = False Then
                    Me._Frei9 = value
                    Me.OnFrei9Changed()
                    Me.OnPropertyChanged("Frei9")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei9" to the base entity, after a confirmed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei9Changed()
            Me.___OnPropertyChanged("Frei9")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei10. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei10 As String
        ''' <summary>
        ''' String property. Names from Frei10 on have two digits, so sorting the names as text
        ''' places Frei10 to Frei12 between Frei1 and Frei2.
        ''' </summary>
        Public Property Frei10 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei10
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Exact, case-sensitive comparison.
                If Object.Equals(Me.Frei10, value) = False Then
                    Me._Frei10 = value
                    Me.OnFrei10Changed()
                    Me.OnPropertyChanged("Frei10")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei10" to the base entity. Only its setter calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei10Changed()
            Me.___OnPropertyChanged("Frei10")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei11. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei11 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei11 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei11
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Any character difference raises both notifications.
                If Object.Equals(Me.Frei11, value) = False Then
                    Me._Frei11 = value
                    Me.OnFrei11Changed()
                    Me.OnPropertyChanged("Frei11")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei11" to the base entity from the setter alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei11Changed()
            Me.___OnPropertyChanged("Frei11")
        End Sub
        
        ''' <summary>
        ''' Backing field for Frei12, the last of the Frei fields. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei12 As String
        ''' <summary>
        ''' String property with the shared exact change test.
        ''' </summary>
        Public Property Frei12 As String
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                Return Me._Frei12
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As String)
                ' Equal text returns at once; anything else is stored and notified.
                If Object.Equals(Me.Frei12, value) = False Then
                    Me._Frei12 = value
                    Me.OnFrei12Changed()
                    Me.OnPropertyChanged("Frei12")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards "Frei12" to the base entity, after _Frei12 is stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnFrei12Changed()
            Me.___OnPropertyChanged("Frei12")
        End Sub

        #End Region

        #Region "Relations"
        
        ''' <summary>
        ''' Backing field for Patient_ZipCode. It is written by its own setter, and by the PlzOrt
        ''' setter when ___Host is set. The EntityRef test in __PlzOrt reads it through the property
        ''' each time it runs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_ZipCode As Integer?
        ''' <summary>
        ''' Holds the Id of the ZipCode in PlzOrt. Nothing means no postcode. This setter writes
        ''' only the key; it does not touch _PlzOrt itself.
        ''' </summary>
        Public Property Patient_ZipCode As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored. It can disagree with PlzOrt when the key was set
                ' directly, or when PlzOrt was set with ___Host unset.
                Return Me._Patient_ZipCode
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Boxed Integer? values compare by value: 12 over 12 is skipped, Nothing over 12
                ' or 13 over 12 is a change. When the PlzOrt setter passes a ZipCode whose Id
                ' equals the current key, nothing is raised here.
                If Object.Equals(Me.Patient_ZipCode, value) = False Then
                    ' Only the key changes here. _PlzOrt keeps whatever object it held until the
                    ' EntityRef or the PlzOrt setter updates it.
                    Me._Patient_ZipCode = value
                    ' Tells the base entity about both the key and "PlzOrt". PropertyChanged for
                    ' "PlzOrt" is not raised on this path, only the key's own event below, so
                    ' bindings on PlzOrt hear nothing from a direct key change.
                    Me.OnPatient_ZipCodeChanged()
                    ' Bindings listening for "Patient_ZipCode" hear of the new key last.
                    Me.OnPropertyChanged("Patient_ZipCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called from the key setter only, after the key is stored. Both names go to the base
        ''' entity in a fixed order: the key first, then the navigation.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_ZipCodeChanged()
            ' The key's own name goes first, so a base-entity handler for "PlzOrt" already finds
            ' the new key.
            Me.___OnPropertyChanged("Patient_ZipCode")
            ' Raised too because PlzOrt depends on this key. The string must equal the navigation
            ' property name exactly.
            Me.___OnPropertyChanged("PlzOrt")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_ZipCode1, the key behind e_plzOrt. Written by its own setter
        ''' and, with ___Host set, by the e_plzOrt setter.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_ZipCode1 As Integer?
        ''' <summary>
        ''' Holds the Id of the ZipCode in e_plzOrt. Nothing means none. This setter writes only the
        ''' key.
        ''' </summary>
        Public Property Patient_ZipCode1 As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored. It can differ from e_plzOrt.Id under the same
                ' conditions as Patient_ZipCode and PlzOrt.
                Return Me._Patient_ZipCode1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Skips equal values, so the e_plzOrt setter passing the ZipCode already keyed
                ' here raises nothing on this path.
                If Object.Equals(Me.Patient_ZipCode1, value) = False Then
                    ' Only the key changes here; _e_plzOrt is left as it is.
                    Me._Patient_ZipCode1 = value
                    ' Raises "Patient_ZipCode1" and "e_plzOrt" to the base entity. PropertyChanged
                    ' for "e_plzOrt" comes from the e_plzOrt setter, never from this path.
                    Me.OnPatient_ZipCode1Changed()
                    ' Bindings on the key hear of it after the base entity.
                    Me.OnPropertyChanged("Patient_ZipCode1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called only from the Patient_ZipCode1 setter, after storing. Its second name must keep
        ''' the lower-case p used by the navigation property.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_ZipCode1Changed()
            ' The key's name is passed before the navigation's.
            Me.___OnPropertyChanged("Patient_ZipCode1")
            ' Must keep the exact case of the navigation property, "e_plzOrt" with a lower-case p.
            ' The collection on ZipCode is spelt e_PlzOrt.
            Me.___OnPropertyChanged("e_plzOrt")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_ZipCode2, the key behind Ag_PlzOrt. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_ZipCode2 As Integer?
        ''' <summary>
        ''' Holds the Id of the ZipCode in Ag_PlzOrt. Nothing means none. This setter writes only
        ''' the key.
        ''' </summary>
        Public Property Patient_ZipCode2 As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored, independent of PlzOrt's and e_plzOrt's keys.
                Return Me._Patient_ZipCode2
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' 7 over 7 is skipped; Nothing over 7 is a change.
                If Object.Equals(Me.Patient_ZipCode2, value) = False Then
                    ' Only the key is written here; _Ag_PlzOrt is not touched.
                    Me._Patient_ZipCode2 = value
                    ' Raises the key and "Ag_PlzOrt" to the base entity, in that order.
                    Me.OnPatient_ZipCode2Changed()
                    ' Bindings hear "Patient_ZipCode2" only; PropertyChanged for "Ag_PlzOrt" comes
                    ' from the navigation setter.
                    Me.OnPropertyChanged("Patient_ZipCode2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called only after Patient_ZipCode2 holds the new key.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_ZipCode2Changed()
            ' Key name first, navigation name second.
            Me.___OnPropertyChanged("Patient_ZipCode2")
            ' Must match the navigation property "Ag_PlzOrt", capital A. The country counterpart
            ' is "ag_Land" in lower case.
            Me.___OnPropertyChanged("Ag_PlzOrt")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_Country, the key behind Land. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_Country As Integer?
        ''' <summary>
        ''' Holds the Id of the Country in Land. Nothing means none. This setter writes only the
        ''' key.
        ''' </summary>
        Public Property Patient_Country As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored; it can disagree with Land when Land was set with
                ' ___Host unset.
                Return Me._Patient_Country
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Boxed Integer? comparison: 3 over 3 is skipped, Nothing over 3 is a change.
                If Object.Equals(Me.Patient_Country, value) = False Then
                    ' Writes only the key. _Land keeps its object until the EntityRef or the Land
                    ' setter changes it.
                    Me._Patient_Country = value
                    ' Raises "Patient_Country" and "Land" to the base entity.
                    Me.OnPatient_CountryChanged()
                    ' Bindings hear the key's name only; the Land setter raises PropertyChanged
                    ' for "Land".
                    Me.OnPropertyChanged("Patient_Country")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called from the Patient_Country setter only, after storing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_CountryChanged()
            ' The key's name goes first, so a handler for "Land" already sees the new key.
            Me.___OnPropertyChanged("Patient_Country")
            ' Land depends on this key, so listeners on the navigation hear of the change as well.
            Me.___OnPropertyChanged("Land")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_Country1, the key behind e_Land. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_Country1 As Integer?
        ''' <summary>
        ''' Holds the Id of the Country in e_Land. Nothing means none. This setter writes only the
        ''' key.
        ''' </summary>
        Public Property Patient_Country1 As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored, independent of Patient_Country.
                Return Me._Patient_Country1
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Equal values are skipped, including Nothing over Nothing.
                If Object.Equals(Me.Patient_Country1, value) = False Then
                    ' Only the key changes; _e_Land is left as it is.
                    Me._Patient_Country1 = value
                    ' Raises "Patient_Country1" and "e_Land" to the base entity.
                    Me.OnPatient_Country1Changed()
                    ' Bindings on the key hear of it last.
                    Me.OnPropertyChanged("Patient_Country1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called only from the Patient_Country1 setter, after a real change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_Country1Changed()
            ' Key first, then the navigation name.
            Me.___OnPropertyChanged("Patient_Country1")
            ' Must match the navigation property "e_Land" exactly.
            Me.___OnPropertyChanged("e_Land")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_Country2, the key behind ag_Land. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_Country2 As Integer?
        ''' <summary>
        ''' Holds the Id of the Country in ag_Land. Nothing means none. This setter writes only the
        ''' key.
        ''' </summary>
        Public Property Patient_Country2 As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored, independent of the other two country keys.
                Return Me._Patient_Country2
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' 5 over 5 is skipped; 6 over 5 is a change.
                If Object.Equals(Me.Patient_Country2, value) = False Then
                    ' Only the key is written; _ag_Land is untouched.
                    Me._Patient_Country2 = value
                    ' Raises "Patient_Country2" and "ag_Land" to the base entity.
                    Me.OnPatient_Country2Changed()
                    ' Bindings hear "Patient_Country2"; PropertyChanged for "ag_Land" comes from
                    ' the navigation setter.
                    Me.OnPropertyChanged("Patient_Country2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called only after Patient_Country2 holds the new key.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_Country2Changed()
            ' The key's name goes before the navigation's.
            Me.___OnPropertyChanged("Patient_Country2")
            ' Must match the navigation property "ag_Land" exactly, lower-case a.
            Me.___OnPropertyChanged("ag_Land")
        End Sub
        
        ''' <summary>
        ''' Backing field for Patient_Numbers, the key behind Numbers. It starts as Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Patient_Numbers As Integer?
        ''' <summary>
        ''' Holds the Id of the Numbers entity in Numbers. Nothing means none. This setter writes
        ''' only the key.
        ''' </summary>
        Public Property Patient_Numbers As Integer?
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Returns the key as stored; it can disagree with Numbers.Id when Numbers was set
                ' with ___Host unset.
                Return Me._Patient_Numbers
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Integer?)
                ' Boxed Integer? comparison; equal keys raise nothing.
                If Object.Equals(Me.Patient_Numbers, value) = False Then
                    ' Only the key is written; _Numbers keeps its object.
                    Me._Patient_Numbers = value
                    ' Raises "Patient_Numbers" and "Numbers" to the base entity.
                    Me.OnPatient_NumbersChanged()
                    ' Bindings hear the key's name only.
                    Me.OnPropertyChanged("Patient_Numbers")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Called from the Patient_Numbers setter only, after storing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private Sub OnPatient_NumbersChanged()
            ' Key name first, navigation name second.
            Me.___OnPropertyChanged("Patient_Numbers")
            ' The navigation name is "Numbers", the same as its type.
            Me.___OnPropertyChanged("Numbers")
        End Sub

        #End Region

        #Region "Navigations"
        
        ''' <summary>
        ''' Backing field for the ZipCode object behind PlzOrt. It is written by the PlzOrt setter,
        ''' and by the EntityRef through the Sub(e) lambda given in __PlzOrt.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PlzOrt As ZipCode
        ''' <summary>
        ''' Reference navigation to one ZipCode. Reading goes through the EntityRef; writing keeps
        ''' key, reference and the ZipCode's patient collection in step. Swapping from ZipCode A (Id
        ''' 4) to B (Id 9) with ___Host set: clear, remove from A, set key 9, store B, add to B,
        ''' notify.
        ''' </summary>
        Public Property PlzOrt As ZipCode
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Goes through __PlzOrt, which creates the reference on first read, before the
                ' field is returned.
                Me.__PlzOrt.EnsureValueInitialized()
                ' Read only after EnsureValueInitialized returns, so anything the EntityRef stored
                ' through its setter lambda is what callers get.
                Return Me._PlzOrt
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As ZipCode)
                ' Read through the property, not the field, so EnsureValueInitialized runs before
                ' the comparison below.
                Dim previousValue As ZipCode = Me.PlzOrt
                ' Comparison is by reference. Assigning the same ZipCode instance again does
                ' nothing, not even a notification.
                If (previousValue Is value) = False Then
                    ' Skipped when the patient had no ZipCode, so a first assignment from Nothing
                    ' neither clears nor removes anything.
                    If (Not (previousValue) Is Nothing) Then
                        ' The field is cleared and the reference told before the old ZipCode drops
                        ' this patient. While Remove runs, this side already reads Nothing.
                        Me._PlzOrt = Nothing
                        ' On a swap the EntityRef is told twice, once here with Nothing and once
                        ' after the new ZipCode is stored; a first assignment tells it once.
                        Me.__PlzOrt.OnValueSet()
                        ' Removal goes through the old ZipCode's PlzOrt collection. The matching
                        ' Add further down uses its __PlzOrt instead.
                        previousValue.PlzOrt.Remove(Me)
                    End If
                    ' The key Patient_ZipCode is written only when ___Host is set. Without it,
                    ' only the object reference changes and Patient_ZipCode keeps its old value.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' value.Id becomes the new key as it stands. If it equals the current key,
                        ' the key setter raises nothing, and only the PlzOrt notifications at the
                        ' end are raised.
                        If (Not (value) Is Nothing) Then
                            ' Writing the key raises "Patient_ZipCode" and "PlzOrt" through
                            ' OnPatient_ZipCodeChanged, before _PlzOrt holds the new value. The
                            ' calls at the end raise "PlzOrt" again once it does.
                            Me.Patient_ZipCode = value.Id
                        Else
                            ' Nothing clears the key to an empty Integer?, not to 0.
                            Me.Patient_ZipCode = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored only after the key. From here on, when ___Host is set, key and
                    ' reference agree.
                    Me._PlzOrt = value
                    ' The EntityRef is told after the field holds the new ZipCode, so it sees the
                    ' value the getter will return.
                    Me.__PlzOrt.OnValueSet()
                    ' Assigning Nothing stops here, with no collection to join.
                    If (Not (value) Is Nothing) Then
                        ' The patient joins the new ZipCode's collection only after the reference
                        ' and, with ___Host set, the key already point at it.
                        value.__PlzOrt.Add(Me)
                    End If
                    ' Two channels, in this order: ___OnPropertyChanged for the base entity, then
                    ' the PropertyChanged event for bindings. Both are raised only when the
                    ' reference really changed.
                    Me.___OnPropertyChanged("PlzOrt")
                    ' On the A-to-B swap the base entity hears "PlzOrt" twice, once through the
                    ' key change and once above, while bindings receive PropertyChanged for
                    ' "PlzOrt" once, here.
                    Me.OnPropertyChanged("PlzOrt")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef that the PlzOrt getter and setter go through: the getter
        ''' calls EnsureValueInitialized on it, the setter calls OnValueSet.
        ''' </summary>
        Private ReadOnly Property __PlzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
            Get
                ' Built on first use and then reused. Arguments: owner, navigation name, the key
                ' property it depends on, a test that picks the ZipCode whose Id equals
                ' Patient_ZipCode, and a getter and setter for _PlzOrt.
                If (Me.___PlzOrt Is Nothing) Then
                    ' The test reads Me.Patient_ZipCode each time it runs, so it follows later key
                    ' changes. With the key Nothing, no ZipCode with a set Id matches; with key
                    ' 12, only the ZipCode whose Id is 12 does.
                    Me.___PlzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)(Me, "PlzOrt", New String() {"Patient_ZipCode"}, Function(e) [Object].Equals(e.Id, Me.Patient_ZipCode), Function() Me._PlzOrt, Sub(e) Me._PlzOrt = e)
                End If
                ' Every later call returns this same EntityRef; the test above creates it only
                ' while ___PlzOrt is Nothing.
                Return Me.___PlzOrt
            End Get
        End Property
        ''' <summary>
        ''' Holds the EntityRef once built. Nothing until __PlzOrt is first read, and nothing in
        ''' this class resets it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___PlzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
        
        ''' <summary>
        ''' Backing field for the ZipCode object behind e_plzOrt, written by the setter and by the
        ''' EntityRef's setter lambda.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_plzOrt As ZipCode
        ''' <summary>
        ''' Reference navigation to a second ZipCode, kept apart from PlzOrt and Ag_PlzOrt; the same
        ''' ZipCode can be assigned to all three, and each joins a different collection on it.
        ''' </summary>
        Public Property e_plzOrt As ZipCode
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Runs the EntityRef's initialisation before the field is read.
                Me.__e_plzOrt.EnsureValueInitialized()
                ' Returns whatever _e_plzOrt holds once initialisation has run.
                Return Me._e_plzOrt
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As ZipCode)
                ' Same steps as PlzOrt, tied to key Patient_ZipCode1 and to the ZipCode
                ' collections e_PlzOrt and __e_PlzOrt.
                Dim previousValue As ZipCode = Me.e_plzOrt
                ' Comparison by reference: assigning the ZipCode already held returns at once with
                ' no notification.
                If (previousValue Is value) = False Then
                    ' Only a previously held ZipCode needs the clear-and-remove steps.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared before the EntityRef is told and before the old ZipCode drops
                        ' the patient.
                        Me._e_plzOrt = Nothing
                        ' Told of the cleared state; on a swap it is told again once the new
                        ' ZipCode is stored.
                        Me.__e_plzOrt.OnValueSet()
                        ' Cleared on this side first, so the old ZipCode's collection drops a
                        ' patient that already reads Nothing here.
                        previousValue.e_PlzOrt.Remove(Me)
                    End If
                    ' The key is written only with ___Host set. Writing it raises "e_plzOrt" as
                    ' well, through OnPatient_ZipCode1Changed, before _e_plzOrt is updated.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new ZipCode's Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' Equal to the current key means no key notification, only the two
                            ' e_plzOrt ones below.
                            Me.Patient_ZipCode1 = value.Id
                        Else
                            ' Nothing clears the key to an empty Integer?, so Patient_ZipCode1
                            ' reads Nothing, not 0.
                            Me.Patient_ZipCode1 = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' The reference is stored after the key, so key and reference agree when
                    ' ___Host is set.
                    Me._e_plzOrt = value
                    ' The EntityRef is told after the field holds the new ZipCode.
                    Me.__e_plzOrt.OnValueSet()
                    ' Assigning Nothing adds the patient to no collection.
                    If (Not (value) Is Nothing) Then
                        ' Joins through the ZipCode's internal __e_PlzOrt, whose case differs from
                        ' this property's: capital P there, lower-case p here.
                        value.__e_PlzOrt.Add(Me)
                    End If
                    ' Base entity first; with ___Host set and a new key, this is its second
                    ' "e_plzOrt" notice.
                    Me.___OnPropertyChanged("e_plzOrt")
                    ' Bindings hear "e_plzOrt" once per real reference change.
                    Me.OnPropertyChanged("e_plzOrt")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for e_plzOrt. Its name argument keeps the lower-case p of
        ''' the navigation property, and its key list names Patient_ZipCode1.
        ''' </summary>
        Private ReadOnly Property __e_plzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
            Get
                If (Me.___e_plzOrt Is Nothing) Then
                    ' Picks the ZipCode whose Id equals Patient_ZipCode1, read anew on each test.
                    ' A Nothing key matches no ZipCode with a set Id.
                    Me.___e_plzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)(Me, "e_plzOrt", New String() {"Patient_ZipCode1"}, Function(e) [Object].Equals(e.Id, Me.Patient_ZipCode1), Function() Me._e_plzOrt, Sub(e) Me._e_plzOrt = e)
                End If
                ' Returns the cached EntityRef; the test above creates it only once.
                Return Me.___e_plzOrt
            End Get
        End Property
        ''' <summary>
        ''' Holds the e_plzOrt EntityRef once built; Nothing until __e_plzOrt is first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___e_plzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
        
        ''' <summary>
        ''' Backing field for the ZipCode object behind Ag_PlzOrt.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Ag_PlzOrt As ZipCode
        ''' <summary>
        ''' Reference navigation to a third ZipCode, tied to key Patient_ZipCode2.
        ''' </summary>
        Public Property Ag_PlzOrt As ZipCode
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Initialisation through the EntityRef runs before the field is read.
                Me.__Ag_PlzOrt.EnsureValueInitialized()
                ' Returns the field after initialisation.
                Return Me._Ag_PlzOrt
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As ZipCode)
                ' Same steps as PlzOrt, tied to key Patient_ZipCode2 and to the ZipCode
                ' collections Ag_PlzOrt and __Ag_PlzOrt.
                Dim previousValue As ZipCode = Me.Ag_PlzOrt
                ' Same instance again means no work and no notification.
                If (previousValue Is value) = False Then
                    ' Only a previously held ZipCode is cleared and removed.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared first, so during the removal below this side already reads
                        ' Nothing.
                        Me._Ag_PlzOrt = Nothing
                        ' The EntityRef learns of the cleared state.
                        Me.__Ag_PlzOrt.OnValueSet()
                        ' Removal goes through the old ZipCode's public Ag_PlzOrt collection; the
                        ' matching add below uses __Ag_PlzOrt.
                        previousValue.Ag_PlzOrt.Remove(Me)
                    End If
                    ' The key is written only with ___Host set. Writing it raises "Ag_PlzOrt" as
                    ' well, before _Ag_PlzOrt is updated.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' An Id equal to the current key raises nothing on the key.
                            Me.Patient_ZipCode2 = value.Id
                        Else
                            ' Clears the key to an empty Integer?, not to 0.
                            Me.Patient_ZipCode2 = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored after the key, so both agree when ___Host is set.
                    Me._Ag_PlzOrt = value
                    ' The EntityRef is told once the field holds the new ZipCode.
                    Me.__Ag_PlzOrt.OnValueSet()
                    ' Assigning Nothing ends here, with no collection to join.
                    If (Not (value) Is Nothing) Then
                        ' Joins the new ZipCode's internal __Ag_PlzOrt collection.
                        value.__Ag_PlzOrt.Add(Me)
                    End If
                    ' Base-entity notice first.
                    Me.___OnPropertyChanged("Ag_PlzOrt")
                    ' Bindings hear "Ag_PlzOrt" once per real change.
                    Me.OnPropertyChanged("Ag_PlzOrt")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for Ag_PlzOrt, naming Patient_ZipCode2 as the key it depends
        ''' on.
        ''' </summary>
        Private ReadOnly Property __Ag_PlzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
            Get
                If (Me.___Ag_PlzOrt Is Nothing) Then
                    ' Picks the ZipCode whose Id equals Patient_ZipCode2, read anew on each test.
                    Me.___Ag_PlzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)(Me, "Ag_PlzOrt", New String() {"Patient_ZipCode2"}, Function(e) [Object].Equals(e.Id, Me.Patient_ZipCode2), Function() Me._Ag_PlzOrt, Sub(e) Me._Ag_PlzOrt = e)
                End If
                ' Returns the cached EntityRef.
                Return Me.___Ag_PlzOrt
            End Get
        End Property
        ''' <summary>
        ''' Holds the Ag_PlzOrt EntityRef once built; Nothing until first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___Ag_PlzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
        
        ''' <summary>
        ''' Backing field for the Country object behind Land, written by the setter and by the
        ''' EntityRef's setter lambda.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Land As Country
        ''' <summary>
        ''' Reference navigation to one Country, tied to key Patient_Country.
        ''' </summary>
        Public Property Land As Country
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Runs the EntityRef's initialisation before the field is read.
                Me.__Land.EnsureValueInitialized()
                ' Returns the field after initialisation.
                Return Me._Land
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Country)
                ' Same steps as PlzOrt, with key Patient_Country and the Country collections Land
                ' and __Land.
                Dim previousValue As Country = Me.Land
                ' By reference: assigning the Country already held does nothing at all.
                If (previousValue Is value) = False Then
                    ' A first assignment from Nothing skips the clear-and-remove steps.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared first, so the removal below already sees this side empty.
                        Me._Land = Nothing
                        ' The EntityRef is told of the cleared state.
                        Me.__Land.OnValueSet()
                        ' The old Country drops the patient from its public Land collection.
                        previousValue.Land.Remove(Me)
                    End If
                    ' The key is written only with ___Host set. Otherwise Patient_Country keeps
                    ' its old value while Land changes.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new Country's Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' With ___Host set, Country Id 3 makes Patient_Country 3 and raises
                            ' "Patient_Country" and "Land" to the base entity before _Land
                            ' changes.
                            Me.Patient_Country = value.Id
                        Else
                            ' Clears the key to an empty Integer?, not to 0.
                            Me.Patient_Country = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored after the key, so key and reference agree when ___Host is set.
                    Me._Land = value
                    ' The EntityRef is told once the field holds the new Country.
                    Me.__Land.OnValueSet()
                    ' Assigning Nothing joins no collection.
                    If (Not (value) Is Nothing) Then
                        ' Joins the new Country's internal __Land collection.
                        value.__Land.Add(Me)
                    End If
                    ' Base-entity notice for "Land".
                    Me.___OnPropertyChanged("Land")
                    ' Bindings hear "Land" once per real change.
                    Me.OnPropertyChanged("Land")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for Land, naming Patient_Country as its key.
        ''' </summary>
        Private ReadOnly Property __Land() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
            Get
                If (Me.___Land Is Nothing) Then
                    ' Picks the Country whose Id equals Patient_Country, read anew on each test. A
                    ' Nothing key matches no Country with a set Id.
                    Me.___Land = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)(Me, "Land", New String() {"Patient_Country"}, Function(e) [Object].Equals(e.Id, Me.Patient_Country), Function() Me._Land, Sub(e) Me._Land = e)
                End If
                ' Returns the cached EntityRef.
                Return Me.___Land
            End Get
        End Property
        ''' <summary>
        ''' Holds the Land EntityRef once built; Nothing until __Land is first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___Land As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
        
        ''' <summary>
        ''' Backing field for the Country object behind e_Land.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _e_Land As Country
        ''' <summary>
        ''' Reference navigation to a second Country, tied to key Patient_Country1.
        ''' </summary>
        Public Property e_Land As Country
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Initialisation through the EntityRef runs before the field is read.
                Me.__e_Land.EnsureValueInitialized()
                ' Returns the field after initialisation.
                Return Me._e_Land
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Country)
                ' Same steps as Land, with key Patient_Country1 and the Country collections e_Land
                ' and __e_Land.
                Dim previousValue As Country = Me.e_Land
                ' The same Country instance again returns at once.
                If (previousValue Is value) = False Then
                    ' Only a previously held Country is cleared and removed.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared first, before the EntityRef is told.
                        Me._e_Land = Nothing
                        ' The EntityRef learns of the cleared state.
                        Me.__e_Land.OnValueSet()
                        ' The old Country drops the patient from its e_Land collection.
                        previousValue.e_Land.Remove(Me)
                    End If
                    ' The key is written only with ___Host set.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' Without ___Host this line is never reached and Patient_Country1
                            ' keeps its old value.
                            Me.Patient_Country1 = value.Id
                        Else
                            ' Clears the key to an empty Integer?.
                            Me.Patient_Country1 = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored after the key.
                    Me._e_Land = value
                    ' The EntityRef is told once the field holds the new Country.
                    Me.__e_Land.OnValueSet()
                    ' Assigning Nothing joins no collection.
                    If (Not (value) Is Nothing) Then
                        ' Joins the new Country's internal __e_Land collection.
                        value.__e_Land.Add(Me)
                    End If
                    ' Base-entity notice for "e_Land".
                    Me.___OnPropertyChanged("e_Land")
                    ' Bindings hear "e_Land" once per real change.
                    Me.OnPropertyChanged("e_Land")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for e_Land, naming Patient_Country1 as its key.
        ''' </summary>
        Private ReadOnly Property __e_Land() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
            Get
                If (Me.___e_Land Is Nothing) Then
                    ' Picks the Country whose Id equals Patient_Country1.
                    Me.___e_Land = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)(Me, "e_Land", New String() {"Patient_Country1"}, Function(e) [Object].Equals(e.Id, Me.Patient_Country1), Function() Me._e_Land, Sub(e) Me._e_Land = e)
                End If
                ' Returns the cached EntityRef.
                Return Me.___e_Land
            End Get
        End Property
        ''' <summary>
        ''' Holds the e_Land EntityRef once built; Nothing until first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___e_Land As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
        
        ''' <summary>
        ''' Backing field for the Country object behind ag_Land.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ag_Land As Country
        ''' <summary>
        ''' Reference navigation to a third Country, tied to key Patient_Country2.
        ''' </summary>
        Public Property ag_Land As Country
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Initialisation through the EntityRef runs before the field is read.
                Me.__ag_Land.EnsureValueInitialized()
                ' Returns the field after initialisation.
                Return Me._ag_Land
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Country)
                ' Same steps as Land, with key Patient_Country2 and the Country collections
                ' ag_Land and __ag_Land.
                Dim previousValue As Country = Me.ag_Land
                ' The same Country instance again returns at once, with no notification.
                If (previousValue Is value) = False Then
                    ' Only a previously held Country is cleared and removed.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared first, so the removal below sees this side empty.
                        Me._ag_Land = Nothing
                        ' The EntityRef learns of the cleared state.
                        Me.__ag_Land.OnValueSet()
                        ' The old Country drops the patient from its ag_Land collection.
                        previousValue.ag_Land.Remove(Me)
                    End If
                    ' The key is written only with ___Host set.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' An Id equal to the current key raises nothing on the key.
                            Me.Patient_Country2 = value.Id
                        Else
                            ' Clears the key to an empty Integer?, not to 0.
                            Me.Patient_Country2 = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored after the key, so both agree when ___Host is set.
                    Me._ag_Land = value
                    ' The EntityRef is told once the field holds the new Country.
                    Me.__ag_Land.OnValueSet()
                    ' Assigning Nothing joins no collection.
                    If (Not (value) Is Nothing) Then
                        ' Joins the new Country's internal __ag_Land collection.
                        value.__ag_Land.Add(Me)
                    End If
                    ' Base-entity notice for "ag_Land".
                    Me.___OnPropertyChanged("ag_Land")
                    ' Bindings hear "ag_Land" once per real change.
                    Me.OnPropertyChanged("ag_Land")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for ag_Land, naming Patient_Country2 as its key.
        ''' </summary>
        Private ReadOnly Property __ag_Land() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
            Get
                If (Me.___ag_Land Is Nothing) Then
                    ' Picks the Country whose Id equals Patient_Country2.
                    Me.___ag_Land = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)(Me, "ag_Land", New String() {"Patient_Country2"}, Function(e) [Object].Equals(e.Id, Me.Patient_Country2), Function() Me._ag_Land, Sub(e) Me._ag_Land = e)
                End If
                ' Returns the cached EntityRef.
                Return Me.___ag_Land
            End Get
        End Property
        ''' <summary>
        ''' Holds the ag_Land EntityRef once built; Nothing until first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___ag_Land As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
        
        ''' <summary>
        ''' Backing field for the Numbers object behind the Numbers navigation, written by the
        ''' setter and by the EntityRef's setter lambda.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Numbers As Numbers
        ''' <summary>
        ''' Reference navigation whose name equals its type, so inside this class Numbers can mean
        ''' either; here it is the property unless used as a type.
        ''' </summary>
        Public Property Numbers As Numbers
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Initialisation through the EntityRef runs before the field is read.
                Me.__Numbers.EnsureValueInitialized()
                ' Returns the field after initialisation.
                Return Me._Numbers
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Numbers)
                ' Same steps as PlzOrt, with key Patient_Numbers. On the Numbers side the patients
                ' sit in Patientnummer and __Patientnummer, not in a collection named after this
                ' property.
                Dim previousValue As Numbers = Me.Numbers
                ' By reference: the same Numbers instance again does nothing.
                If (previousValue Is value) = False Then
                    ' Only a previously held Numbers entity is cleared and removed.
                    If (Not (previousValue) Is Nothing) Then
                        ' Cleared first, before the EntityRef is told.
                        Me._Numbers = Nothing
                        ' The EntityRef learns of the cleared state.
                        Me.__Numbers.OnValueSet()
                        ' Cleared here first, then dropped from the old Numbers entity's
                        ' Patientnummer.
                        previousValue.Patientnummer.Remove(Me)
                    End If
                    ' The key is written only with ___Host set. Writing it raises "Numbers" too,
                    ' before _Numbers is updated.
                    If (Not (Me.___Host) Is Nothing) Then
                        ' Chooses between writing the new Id and clearing the key.
                        If (Not (value) Is Nothing) Then
                            ' With ___Host set, an Id of 8 makes Patient_Numbers 8 and raises
                            ' "Patient_Numbers" and "Numbers" to the base entity first.
                            Me.Patient_Numbers = value.Id
                        Else
                            ' Clears the key to an empty Integer?, not to 0.
                            Me.Patient_Numbers = CType(Nothing,Global.System.Nullable(Of Integer))
                        End If
                    End If
                    ' Stored after the key, so both agree when ___Host is set.
                    Me._Numbers = value
                    ' The EntityRef is told once the field holds the new Numbers entity.
                    Me.__Numbers.OnValueSet()
                    ' Assigning Nothing joins no collection.
                    If (Not (value) Is Nothing) Then
                        ' Joins through the internal __Patientnummer, as the other navigations
                        ' join through their __ collections.
                        value.__Patientnummer.Add(Me)
                    End If
                    ' Base-entity notice for "Numbers".
                    Me.___OnPropertyChanged("Numbers")
                    ' Bindings hear "Numbers" once per real change.
                    Me.OnPropertyChanged("Numbers")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Lazily builds the EntityRef for Numbers, naming Patient_Numbers as its key.
        ''' </summary>
        Private ReadOnly Property __Numbers() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
            Get
                If (Me.___Numbers Is Nothing) Then
                    ' Picks the Numbers entity whose Id equals Patient_Numbers, read anew on each
                    ' test.
                    Me.___Numbers = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)(Me, "Numbers", New String() {"Patient_Numbers"}, Function(e) [Object].Equals(e.Id, Me.Patient_Numbers), Function() Me._Numbers, Sub(e) Me._Numbers = e)
                End If
                ' Returns the cached EntityRef.
                Return Me.___Numbers
            End Get
        End Property
        ''' <summary>
        ''' Holds the Numbers EntityRef once built; Nothing until __Numbers is first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___Numbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
        
        ''' <summary>
        ''' Starts as an empty collection. No items are passed in, and TrackingMode.None means the
        ''' collection does not report its own changes to a DataServiceContext.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ReOffKopfCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf) = New Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)(CType(Nothing,Global.System.Collections.Generic.IEnumerable(Of ReOffKopf)), Global.System.Data.Services.Client.TrackingMode.None)
        ''' <summary>
        ''' Collection navigation to the invoices whose ReOffKopf_Patient equals this patient's Id.
        ''' Reading goes through the EntityRefCollection; assigning replaces the backing collection
        ''' outright.
        ''' </summary>
        Public Property ReOffKopfCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Get
                ' Goes through __ReOffKopfCollection, created on first read, before the field is
                ' returned.
                Me.__ReOffKopfCollection.EnsureValueInitialized()
                ' Returns the backing collection after initialisation. Unless the setter has
                ' replaced it, this is the instance created with the field.
                Return Me._ReOffKopfCollection
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
            Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf))
                ' Replaces the whole collection with no equality check. Every assignment, even of
                ' the same instance, raises PropertyChanged. Only the event is raised, not
                ' ___OnPropertyChanged.
                Me._ReOffKopfCollection = value
                ' Bindings hear "ReOffKopfCollection". The EntityRefCollection reads the field
                ' through its getter lambda, so a replaced collection is what it sees next.
                Me.OnPropertyChanged("ReOffKopfCollection")
            End Set
        End Property
        ''' <summary>
        ''' Friend rather than Private, so other types in the assembly can reach it, the way this
        ''' class calls __PlzOrt on a ZipCode.
        ''' </summary>
        Friend ReadOnly Property __ReOffKopfCollection() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
            Get
                ' Built on first use and reused afterwards.
                If (Me.___ReOffKopfCollection Is Nothing) Then
                    ' Arguments: owner, navigation name, a getter for the backing collection, and
                    ' a test that picks invoices whose ReOffKopf_Patient equals Me.Id. Id is read
                    ' each time the test runs, not once here.
                    Me.___ReOffKopfCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)(Me, "ReOffKopfCollection", Function() Me._ReOffKopfCollection, Function(e) [Object].Equals(e.ReOffKopf_Patient, Me.Id))
                End If
                ' Returns the cached EntityRefCollection; the same instance serves every later
                ' read.
                Return Me.___ReOffKopfCollection
            End Get
        End Property
        ''' <summary>
        ''' Holds the invoice EntityRefCollection once built; Nothing until __ReOffKopfCollection is
        ''' first read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private ___ReOffKopfCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)

        #End Region

        #Region "Client property change notification support"

        'Event for INotifyPropertyChanged.PropertyChanged.
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        'Method to raise the PropertyChanged event.
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged([property] As String)
            ' With no handler attached, RaiseEvent does nothing. Called only after the field is
            ' set, so handlers read the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

        #Region "IImplementation Members"
        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Id
            Get
                ' Every member in this region goes through the public property, so the change
                ' check and both notifications still apply.
                Return Me.Id
            End Get
            Set(value As Integer)
                ' Goes through the public setter: 7 over 7 raises nothing, 7 over 8 raises both Id
                ' notifications.
                Me.Id = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.RowVersion
            Get
                ' Returns a copy made by the public getter, so interface callers never hold the
                ' stored array either.
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                ' Passes through the RowVersion setter, so an array equal to the stored version is
                ' not a change.
                Me.RowVersion = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Pat_id As Integer Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Pat_id
            Get
                ' Returns the stored Pat_id through the public getter.
                Return Me.Pat_id
            End Get
            Set(value As Integer)
                ' Same change test and notifications as setting Pat_id directly.
                Me.Pat_id = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Anrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Anrede
            Get
                Return Me.Anrede
            End Get
            Set(value As String)
                ' "" over Nothing still counts as a change on this path.
                Me.Anrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Titel As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Titel
            Get
                Return Me.Titel
            End Get
            Set(value As String)
                ' Same exact text comparison as the public setter.
                Me.Titel = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Briefanrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Briefanrede
            Get
                Return Me.Briefanrede
            End Get
            Set(value As String)
                ' An equal text set through the interface raises nothing.
                Me.Briefanrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Nachname As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Nachname
            Get
                Return Me.Nachname
            End Get
            Set(value As String)
                ' Same path CreatePatient uses, so interface writes and factory writes notify
                ' alike.
                Me.Nachname = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Vorname As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Vorname
            Get
                Return Me.Vorname
            End Get
            Set(value As String)
                ' Forwards to the public setter, with its exact comparison.
                Me.Vorname = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Adresse As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Adresse
            Get
                Return Me.Adresse
            End Get
            Set(value As String)
                ' Line endings count here as in the public setter.
                Me.Adresse = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Adresse1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Adresse1
            Get
                Return Me.Adresse1
            End Get
            Set(value As String)
                ' Raises only "Adresse1", never "Adresse".
                Me.Adresse1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Tel_Privat As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Tel_Privat
            Get
                Return Me.Tel_Privat
            End Get
            Set(value As String)
                ' Same exact comparison as the public setter.
                Me.Tel_Privat = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Tel_Geschäft As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Tel_Geschäft
            Get
                Return Me.Tel_Geschäft
            End Get
            Set(value As String)
                ' The non-ASCII letter in this member name must match the public property it
                ' forwards to.
                Me.Tel_Geschäft = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Fax As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Fax
            Get
                Return Me.Fax
            End Get
            Set(value As String)
                ' Forwards to the public Fax setter.
                Me.Fax = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Handy As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Handy
            Get
                Return Me.Handy
            End Get
            Set(value As String)
                ' Forwards to the public Handy setter.
                Me.Handy = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Email As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Email
            Get
                Return Me.Email
            End Get
            Set(value As String)
                ' Forwards to the public Email setter, case-sensitive comparison included.
                Me.Email = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Geb_Datum As Date? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Geb_Datum
            Get
                Return Me.Geb_Datum
            End Get
            Set(value As Date?)
                ' Dates with equal ticks but different Kind raise nothing here either.
                Me.Geb_Datum = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Beruf As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Beruf
            Get
                Return Me.Beruf
            End Get
            Set(value As String)
                ' Forwards to the public Beruf setter.
                Me.Beruf = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Soz_Vers_Nr As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Soz_Vers_Nr
            Get
                Return Me.Soz_Vers_Nr
            End Get
            Set(value As String)
                ' Leading zeros are kept, since the value stays text.
                Me.Soz_Vers_Nr = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Diangnose1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Diangnose1
            Get
                Return Me.Diangnose1
            End Get
            Set(value As String)
                ' Forwards to Diangnose1, spelt as the public property is.
                Me.Diangnose1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Diagnose2 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose2
            Get
                Return Me.Diagnose2
            End Get
            Set(value As String)
                ' Forwards to the public Diagnose2 setter.
                Me.Diagnose2 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Diagnose3 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose3
            Get
                Return Me.Diagnose3
            End Get
            Set(value As String)
                ' Forwards to the public Diagnose3 setter.
                Me.Diagnose3 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Diagnose4 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose4
            Get
                Return Me.Diagnose4
            End Get
            Set(value As String)
                ' Forwards to the public Diagnose4 setter.
                Me.Diagnose4 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Exitus As Boolean? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Exitus
            Get
                Return Me.Exitus
            End Get
            Set(value As Boolean?)
                ' Nothing, False and True stay three distinct values on this path.
                Me.Exitus = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Eltern_Adresse_Verwenden As Boolean? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Eltern_Adresse_Verwenden
            Get
                Return Me.Eltern_Adresse_Verwenden
            End Get
            Set(value As Boolean?)
                ' Forwards to the public setter; Nothing to False is a change.
                Me.Eltern_Adresse_Verwenden = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Anrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Anrede
            Get
                Return Me.e_Anrede
            End Get
            Set(value As String)
                ' Forwards to e_Anrede, whose base-entity routine is One_AnredeChanged.
                Me.e_Anrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Titel As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Titel
            Get
                Return Me.e_Titel
            End Get
            Set(value As String)
                ' Forwards to the public e_Titel setter.
                Me.e_Titel = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Briefanrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Briefanrede
            Get
                Return Me.e_Briefanrede
            End Get
            Set(value As String)
                ' Forwards to the public e_Briefanrede setter.
                Me.e_Briefanrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Vorname As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Vorname
            Get
                Return Me.e_Vorname
            End Get
            Set(value As String)
                ' Forwards to the public e_Vorname setter.
                Me.e_Vorname = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Name As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Name
            Get
                Return Me.e_Name
            End Get
            Set(value As String)
                ' Forwards to the public e_Name setter.
                Me.e_Name = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Adresse As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Adresse
            Get
                Return Me.e_Adresse
            End Get
            Set(value As String)
                ' Forwards to the public e_Adresse setter.
                Me.e_Adresse = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Adresse1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Adresse1
            Get
                Return Me.e_Adresse1
            End Get
            Set(value As String)
                ' Forwards to the public e_Adresse1 setter.
                Me.e_Adresse1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Tel_Privat As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Tel_Privat
            Get
                Return Me.e_Tel_Privat
            End Get
            Set(value As String)
                ' Forwards to the public e_Tel_Privat setter.
                Me.e_Tel_Privat = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Tel_Ges As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Tel_Ges
            Get
                Return Me.e_Tel_Ges
            End Get
            Set(value As String)
                ' Forwards to the public e_Tel_Ges setter.
                Me.e_Tel_Ges = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Fax As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Fax
            Get
                Return Me.e_Fax
            End Get
            Set(value As String)
                ' Forwards to the public e_Fax setter.
                Me.e_Fax = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Handy As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Handy
            Get
                Return Me.e_Handy
            End Get
            Set(value As String)
                ' Forwards to the public e_Handy setter.
                Me.e_Handy = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Email As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Email
            Get
                Return Me.e_Email
            End Get
            Set(value As String)
                ' Forwards to the public e_Email setter.
                Me.e_Email = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_Datum As Date? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Datum
            Get
                Return Me.Recall_Datum
            End Get
            Set(value As Date?)
                ' Forwards to the public Recall_Datum setter, with its tick comparison.
                Me.Recall_Datum = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_Zeit As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Zeit
            Get
                Return Me.Recall_Zeit
            End Get
            Set(value As String)
                ' The value stays text; "9:00" and "09:00" differ here too.
                Me.Recall_Zeit = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_Typ As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Typ
            Get
                Return Me.Recall_Typ
            End Get
            Set(value As String)
                ' Forwards to the public Recall_Typ setter.
                Me.Recall_Typ = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_Periode_in_Tagen As Integer? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Periode_in_Tagen
            Get
                Return Me.Recall_Periode_in_Tagen
            End Get
            Set(value As Integer?)
                ' No range check on this path either; -5 is stored.
                Me.Recall_Periode_in_Tagen = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_wie_oft As Integer? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_wie_oft
            Get
                Return Me.Recall_wie_oft
            End Get
            Set(value As Integer?)
                ' Nothing over 0 is a change on this path as well.
                Me.Recall_wie_oft = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_letzter_Termin As Date? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_letzter_Termin
            Get
                Return Me.Recall_letzter_Termin
            End Get
            Set(value As Date?)
                ' Forwards to the public Recall_letzter_Termin setter.
                Me.Recall_letzter_Termin = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Recall_wie As Integer? Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_wie
            Get
                Return Me.Recall_wie
            End Get
            Set(value As Integer?)
                ' Forwards to the public Recall_wie setter.
                Me.Recall_wie = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Anrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Anrede
            Get
                Return Me.ag_Anrede
            End Get
            Set(value As String)
                ' Forwards to the public ag_Anrede setter.
                Me.ag_Anrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Titel As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Titel
            Get
                Return Me.ag_Titel
            End Get
            Set(value As String)
                ' Forwards to the public ag_Titel setter.
                Me.ag_Titel = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Briefanrede As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Briefanrede
            Get
                Return Me.ag_Briefanrede
            End Get
            Set(value As String)
                ' Forwards to the public ag_Briefanrede setter.
                Me.ag_Briefanrede = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Name As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Name
            Get
                Return Me.ag_Name
            End Get
            Set(value As String)
                ' Forwards to the public ag_Name setter.
                Me.ag_Name = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_vorname As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_vorname
            Get
                Return Me.ag_vorname
            End Get
            Set(value As String)
                ' Forwards to ag_vorname, lower-case v as in the public property.
                Me.ag_vorname = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Adresse As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Adresse
            Get
                Return Me.ag_Adresse
            End Get
            Set(value As String)
                ' Forwards to the public ag_Adresse setter.
                Me.ag_Adresse = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Adresse1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Adresse1
            Get
                Return Me.ag_Adresse1
            End Get
            Set(value As String)
                ' Forwards to the public ag_Adresse1 setter.
                Me.ag_Adresse1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Tel1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Tel1
            Get
                Return Me.ag_Tel1
            End Get
            Set(value As String)
                ' Forwards to the public ag_Tel1 setter.
                Me.ag_Tel1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Tel2 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Tel2
            Get
                Return Me.ag_Tel2
            End Get
            Set(value As String)
                ' Forwards to the public ag_Tel2 setter.
                Me.ag_Tel2 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Fax As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Fax
            Get
                Return Me.ag_Fax
            End Get
            Set(value As String)
                ' Forwards to the public ag_Fax setter.
                Me.ag_Fax = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Handy As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Handy
            Get
                Return Me.ag_Handy
            End Get
            Set(value As String)
                ' Forwards to the public ag_Handy setter.
                Me.ag_Handy = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Email As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Email
            Get
                Return Me.ag_Email
            End Get
            Set(value As String)
                ' Forwards to the public ag_Email setter.
                Me.ag_Email = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei1 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei1
            Get
                Return Me.Frei1
            End Get
            Set(value As String)
                ' Forwards to the public Frei1 setter; each Frei member forwards to its own
                ' property only.
                Me.Frei1 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei2 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei2
            Get
                Return Me.Frei2
            End Get
            Set(value As String)
                ' Forwards to the public Frei2 setter.
                Me.Frei2 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei3 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei3
            Get
                Return Me.Frei3
            End Get
            Set(value As String)
                ' Forwards to the public Frei3 setter.
                Me.Frei3 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei4 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei4
            Get
                Return Me.Frei4
            End Get
            Set(value As String)
                ' Forwards to the public Frei4 setter.
                Me.Frei4 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei5 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei5
            Get
                Return Me.Frei5
            End Get
            Set(value As String)
                ' Forwards to the public Frei5 setter.
                Me.Frei5 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei6 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei6
            Get
                Return Me.Frei6
            End Get
            Set(value As String)
                ' Forwards to the public Frei6 setter.
                Me.Frei6 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei7 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei7
            Get
                Return Me.Frei7
            End Get
            Set(value As String)
                ' Forwards to the public Frei7 setter.
                Me.Frei7 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei8 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei8
            Get
                Return Me.Frei8
            End Get
            Set(value As String)
                ' Forwards to the public Frei8 setter.
                Me.Frei8 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei9 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei9
            Get
                Return Me.Frei9
            End Get
            Set(value As String)
                ' Forwards to the public Frei9 setter.
                Me.Frei9 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei10 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei10
            Get
                Return Me.Frei10
            End Get
            Set(value As String)
                ' Forwards to the public Frei10 setter.
                Me.Frei10 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei11 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei11
            Get
                Return Me.Frei11
            End Get
            Set(value As String)
                ' Forwards to the public Frei11 setter.
                Me.Frei11 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Frei12 As String Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei12
            Get
                Return Me.Frei12
            End Get
            Set(value As String)
                ' Forwards to the public Frei12 setter, the last scalar member of this interface.
                Me.Frei12 = value
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_PlzOrt As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.PlzOrt
            Get
                ' Reads through the public getter, so the EntityRef is initialised first. This
                ' compiles under Option Strict, so ZipCode widens to IEntityImplementation without
                ' a cast; Nothing stays Nothing.
                Return Me.PlzOrt
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' CType throws InvalidCastException if value is an entity other than a ZipCode.
                ' Nothing passes through and clears PlzOrt and, with ___Host set, Patient_ZipCode.
                Me.PlzOrt = CType(value,ZipCode)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_plzOrt As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_plzOrt
            Get
                ' Reads e_plzOrt through the public getter and its EntityRef initialisation.
                Return Me.e_plzOrt
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a ZipCode; any other entity type throws InvalidCastException. Nothing
                ' clears e_plzOrt.
                Me.e_plzOrt = CType(value,ZipCode)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Ag_PlzOrt As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Ag_PlzOrt
            Get
                ' Reads Ag_PlzOrt through the public getter and its EntityRef initialisation.
                Return Me.Ag_PlzOrt
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a ZipCode; any other entity type throws InvalidCastException. Nothing
                ' clears Ag_PlzOrt.
                Me.Ag_PlzOrt = CType(value,ZipCode)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Land As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Land
            Get
                ' Reads Land through the public getter; Country widens to IEntityImplementation
                ' with no cast.
                Return Me.Land
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a Country; any other entity type throws InvalidCastException. Nothing
                ' clears Land.
                Me.Land = CType(value,Country)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_e_Land As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Land
            Get
                ' Reads e_Land through the public getter and its EntityRef initialisation.
                Return Me.e_Land
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a Country; any other entity type throws InvalidCastException. Nothing
                ' clears e_Land.
                Me.e_Land = CType(value,Country)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_ag_Land As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Land
            Get
                ' Reads ag_Land through the public getter and its EntityRef initialisation.
                Return Me.ag_Land
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a Country; any other entity type throws InvalidCastException. Nothing
                ' clears ag_Land.
                Me.ag_Land = CType(value,Country)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private Property IImplementation_Numbers As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.Numbers
            Get
                ' Reads Numbers through the public getter; the Numbers entity widens to
                ' IEntityImplementation with no cast.
                Return Me.Numbers
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Needs a Numbers entity; any other type throws InvalidCastException. Nothing
                ' clears Numbers.
                Me.Numbers = CType(value,Numbers)
            End Set
        End Property

        ' This property is implemented by Microsoft LightSwitch
        Private ReadOnly Property IImplementation_ReOffKopfCollection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Patient.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                ' Read-only through this interface. The invoices are exposed here, never replaced.
                Return Me.ReOffKopfCollection
            End Get
        End Property

        #End Region
        #End Region
    End Class
End Namespace
