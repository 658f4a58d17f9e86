' Holds one Garant record on the client as a change-notifying entity. It carries plain columns,
' three nullable foreign-key integers with their matching entity references (ZipCode, Country,
' Numbers), and a collection of ReOffKopf records that point back to it by Id. Each scalar and
' reference setter that really changes a value reports the change twice: first to EntityBase
' through ___OnPropertyChanged, then through this class's own PropertyChanged event. Reference
' setters keep both ends of a link in step: they drop this entity from the old target's
' collection, rewrite the foreign key when a host is attached, and add it to the new target's
' collection. Lazily built EntityRef and EntityRefCollection helpers tie each navigation property
' to its key through a match predicate and accessors over the backing field.
Namespace Implementation

    ''' <summary>
    ''' The attributes register the class with the data-service client as entity set GarantSet keyed
    ''' on Id. Every member with an Implements clause must keep the exact signature of
    ''' Garant.DetailsClass.IImplementation, so renaming or retyping a property here also means
    ''' changing that interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.Data.Services.Common.EntitySetAttribute("GarantSet"), _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"), _
     System.Data.Services.Common.DataServiceKeyAttribute("Id")> _
    Public Class Garant
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Garant.DetailsClass.IImplementation

        Public Sub New()
            MyBase.New()
            ' The ReOffKopf collection starts with no items and TrackingMode.None, so it does not
            ' attach itself to a DataServiceContext for automatic change tracking. It is never
            ' Nothing after construction unless the ReOffKopfCollection setter later stores
            ' Nothing.
            Me._ReOffKopfCollection = New System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)(Nothing, System.Data.Services.Client.TrackingMode.None)
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateGarant(ID As Integer, rowVersion As Byte(), nachname As String) As Garant
            Dim newGarant As New Garant()
            newGarant.Id = ID
            newGarant.RowVersion = rowVersion
            newGarant.Nachname = nachname
            Return newGarant
        End Function


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Id As Integer
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Id() As Integer Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Id
            Get
                Return Me._Id
            End Get
            Set(value As Integer)

                ' The current value is read through the getter and compared with Object.Equals, so
                ' assigning the number already held returns before any field write or
                ' notification.
                If (Object.Equals(Me.Id, value)) Then Return
                Me._Id = value
                ' OnIdChanged informs EntityBase before the public event fires. Every scalar
                ' setter below keeps this same order: store, base notification, then
                ' PropertyChanged.
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")

            End Set
        End Property

        ''' <summary>
        ''' Each On...Changed helper is the single place that tells EntityBase a column changed. For
        ''' the three foreign-key columns further down, the helper also names the reference property
        ''' that depends on the key.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RowVersion As Byte()
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property RowVersion() As Byte() Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.RowVersion
            Get
                ' Hands out a copy, so a caller that edits the returned array cannot alter the
                ' stored version bytes. A stored Nothing is returned as Nothing.
                If Not (Me._RowVersion Is Nothing) Then Return CType(Me._RowVersion.Clone, Byte())
                Return Nothing
            End Get
            Set(value As Byte())

                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If (StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value)) Then Return
                ' The caller's array is stored by reference; only the getter makes copies. Because
                ' the comparison above reads Me.RowVersion, it works on a fresh clone each time.
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")

            End Set
        End Property

        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Anrede As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Anrede() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Anrede
            Get
                Return Me._Anrede
            End Get
            Set(value As String)

                ' Object.Equals on two strings compares them ordinally and case-sensitively, so
                ' changing only letter case counts as a change. Nothing and an empty string are
                ' also different values here and both trigger notifications.
                If (Object.Equals(Me.Anrede, value)) Then Return
                Me._Anrede = value
                Me.OnAnredeChanged()
                Me.OnPropertyChanged("Anrede")

            End Set
        End Property

        Private Sub OnAnredeChanged()
            ' The name passed must match the property exactly. With a misspelt name, listeners
            ' that filter on the property name would miss the change.
            Me.___OnPropertyChanged("Anrede")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Briefanrede As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Briefanrede() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Briefanrede
            Get
                Return Me._Briefanrede
            End Get
            Set(value As String)

                If (Object.Equals(Me.Briefanrede, value)) Then Return
                Me._Briefanrede = value
                Me.OnBriefanredeChanged()
                Me.OnPropertyChanged("Briefanrede")

            End Set
        End Property

        Private Sub OnBriefanredeChanged()
            Me.___OnPropertyChanged("Briefanrede")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Vorname As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Vorname() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Vorname
            Get
                Return Me._Vorname
            End Get
            Set(value As String)

                If (Object.Equals(Me.Vorname, value)) Then Return
                Me._Vorname = value
                Me.OnVornameChanged()
                Me.OnPropertyChanged("Vorname")

            End Set
        End Property

        Private Sub OnVornameChanged()
            Me.___OnPropertyChanged("Vorname")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Nachname As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Nachname() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Nachname
            Get
                Return Me._Nachname
            End Get
            Set(value As String)

                ' Nachname is the only text column CreateGarant fills in, next to Id and
                ' RowVersion.
                If (Object.Equals(Me.Nachname, value)) Then Return
                Me._Nachname = value
                Me.OnNachnameChanged()
                Me.OnPropertyChanged("Nachname")

            End Set
        End Property

        Private Sub OnNachnameChanged()
            Me.___OnPropertyChanged("Nachname")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Adresse() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Adresse
            Get
                Return Me._Adresse
            End Get
            Set(value As String)

                If (Object.Equals(Me.Adresse, value)) Then Return
                Me._Adresse = value
                Me.OnAdresseChanged()
                Me.OnPropertyChanged("Adresse")

            End Set
        End Property

        Private Sub OnAdresseChanged()
            Me.___OnPropertyChanged("Adresse")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Adresse1 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Adresse1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Adresse1
            Get
                Return Me._Adresse1
            End Get
            Set(value As String)

                ' Adresse and Adresse1 are independent columns, and each raises notifications only
                ' under its own name.
                If (Object.Equals(Me.Adresse1, value)) Then Return
                Me._Adresse1 = value
                Me.OnAdresse1Changed()
                Me.OnPropertyChanged("Adresse1")

            End Set
        End Property

        Private Sub OnAdresse1Changed()
            Me.___OnPropertyChanged("Adresse1")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Telefon As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Telefon() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Telefon
            Get
                Return Me._Telefon
            End Get
            Set(value As String)

                If (Object.Equals(Me.Telefon, value)) Then Return
                Me._Telefon = value
                Me.OnTelefonChanged()
                Me.OnPropertyChanged("Telefon")

            End Set
        End Property

        Private Sub OnTelefonChanged()
            Me.___OnPropertyChanged("Telefon")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Telefon1 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Telefon1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Telefon1
            Get
                Return Me._Telefon1
            End Get
            Set(value As String)

                If (Object.Equals(Me.Telefon1, value)) Then Return
                Me._Telefon1 = value
                Me.OnTelefon1Changed()
                Me.OnPropertyChanged("Telefon1")

            End Set
        End Property

        Private Sub OnTelefon1Changed()
            Me.___OnPropertyChanged("Telefon1")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Fax As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Fax() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Fax
            Get
                Return Me._Fax
            End Get
            Set(value As String)

                If (Object.Equals(Me.Fax, value)) Then Return
                Me._Fax = value
                Me.OnFaxChanged()
                Me.OnPropertyChanged("Fax")

            End Set
        End Property

        Private Sub OnFaxChanged()
            Me.___OnPropertyChanged("Fax")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Handy As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Handy() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Handy
            Get
                Return Me._Handy
            End Get
            Set(value As String)

                If (Object.Equals(Me.Handy, value)) Then Return
                Me._Handy = value
                Me.OnHandyChanged()
                Me.OnPropertyChanged("Handy")

            End Set
        End Property

        Private Sub OnHandyChanged()
            Me.___OnPropertyChanged("Handy")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Email As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Email() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Email
            Get
                Return Me._Email
            End Get
            Set(value As String)

                If (Object.Equals(Me.Email, value)) Then Return
                Me._Email = value
                Me.OnEmailChanged()
                Me.OnPropertyChanged("Email")

            End Set
        End Property

        Private Sub OnEmailChanged()
            Me.___OnPropertyChanged("Email")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei1 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei1
            Get
                Return Me._Frei1
            End Get
            Set(value As String)

                ' Frei1 through Frei12 are twelve free-text columns following the same compare,
                ' store and notify pattern. Adding another needs a field, a property bound to the
                ' interface, and an On...Changed helper passing the same name string.
                If (Object.Equals(Me.Frei1, value)) Then Return
                Me._Frei1 = value
                Me.OnFrei1Changed()
                Me.OnPropertyChanged("Frei1")

            End Set
        End Property

        Private Sub OnFrei1Changed()
            Me.___OnPropertyChanged("Frei1")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei2 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei2() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei2
            Get
                Return Me._Frei2
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei2, value)) Then Return
                Me._Frei2 = value
                Me.OnFrei2Changed()
                Me.OnPropertyChanged("Frei2")

            End Set
        End Property

        Private Sub OnFrei2Changed()
            Me.___OnPropertyChanged("Frei2")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei3 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei3() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei3
            Get
                Return Me._Frei3
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei3, value)) Then Return
                Me._Frei3 = value
                Me.OnFrei3Changed()
                Me.OnPropertyChanged("Frei3")

            End Set
        End Property

        Private Sub OnFrei3Changed()
            Me.___OnPropertyChanged("Frei3")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei4 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei4() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei4
            Get
                Return Me._Frei4
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei4, value)) Then Return
                Me._Frei4 = value
                Me.OnFrei4Changed()
                Me.OnPropertyChanged("Frei4")

            End Set
        End Property

        Private Sub OnFrei4Changed()
            Me.___OnPropertyChanged("Frei4")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei5 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei5() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei5
            Get
                Return Me._Frei5
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei5, value)) Then Return
                Me._Frei5 = value
                Me.OnFrei5Changed()
                Me.OnPropertyChanged("Frei5")

            End Set
        End Property

        Private Sub OnFrei5Changed()
            Me.___OnPropertyChanged("Frei5")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei6 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei6() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei6
            Get
                Return Me._Frei6
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei6, value)) Then Return
                Me._Frei6 = value
                Me.OnFrei6Changed()
                Me.OnPropertyChanged("Frei6")

            End Set
        End Property

        Private Sub OnFrei6Changed()
            Me.___OnPropertyChanged("Frei6")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei7 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei7() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei7
            Get
                Return Me._Frei7
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei7, value)) Then Return
                Me._Frei7 = value
                Me.OnFrei7Changed()
                Me.OnPropertyChanged("Frei7")

            End Set
        End Property

        Private Sub OnFrei7Changed()
            Me.___OnPropertyChanged("Frei7")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei8 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei8() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei8
            Get
                Return Me._Frei8
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei8, value)) Then Return
                Me._Frei8 = value
                Me.OnFrei8Changed()
                Me.OnPropertyChanged("Frei8")

            End Set
        End Property

        Private Sub OnFrei8Changed()
            Me.___OnPropertyChanged("Frei8")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei9 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei9() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei9
            Get
                Return Me._Frei9
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei9, value)) Then Return
                Me._Frei9 = value
                Me.OnFrei9Changed()
                Me.OnPropertyChanged("Frei9")

            End Set
        End Property

        Private Sub OnFrei9Changed()
            Me.___OnPropertyChanged("Frei9")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei10 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei10() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei10
            Get
                Return Me._Frei10
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei10, value)) Then Return
                Me._Frei10 = value
                Me.OnFrei10Changed()
                Me.OnPropertyChanged("Frei10")

            End Set
        End Property

        Private Sub OnFrei10Changed()
            Me.___OnPropertyChanged("Frei10")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei11 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei11() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei11
            Get
                Return Me._Frei11
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei11, value)) Then Return
                Me._Frei11 = value
                Me.OnFrei11Changed()
                Me.OnPropertyChanged("Frei11")

            End Set
        End Property

        Private Sub OnFrei11Changed()
            Me.___OnPropertyChanged("Frei11")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Frei12 As String
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Frei12() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei12
            Get
                Return Me._Frei12
            End Get
            Set(value As String)

                If (Object.Equals(Me.Frei12, value)) Then Return
                Me._Frei12 = value
                Me.OnFrei12Changed()
                Me.OnPropertyChanged("Frei12")

            End Set
        End Property

        Private Sub OnFrei12Changed()
            Me.___OnPropertyChanged("Frei12")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Garant_Nr As System.Nullable(Of Integer)
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Garant_Nr() As System.Nullable(Of Integer) Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Garant_Nr
            Get
                Return Me._Garant_Nr
            End Get
            Set(value As System.Nullable(Of Integer))

                ' The nullable value is boxed before comparison. Nothing equals Nothing, and a
                ' stored 5 against a new 5 returns early, but 5 against Nothing counts as a
                ' change.
                If (Object.Equals(Me.Garant_Nr, value)) Then Return
                Me._Garant_Nr = value
                Me.OnGarant_NrChanged()
                Me.OnPropertyChanged("Garant_Nr")

            End Set
        End Property

        Private Sub OnGarant_NrChanged()
            Me.___OnPropertyChanged("Garant_Nr")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Garant_ZipCode As System.Nullable(Of Integer)
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Garant_ZipCode() As System.Nullable(Of Integer)
            Get
                Return Me._Garant_ZipCode
            End Get
            Set(value As System.Nullable(Of Integer))

                ' Setting the key directly changes only this number and leaves _ZipCode untouched.
                ' The EntityRef predicate in __ZipCode compares entity Ids against this key.
                If (Object.Equals(Me.Garant_ZipCode, value)) Then Return
                Me._Garant_ZipCode = value
                Me.OnGarant_ZipCodeChanged()
                Me.OnPropertyChanged("Garant_ZipCode")

            End Set
        End Property

        Private Sub OnGarant_ZipCodeChanged()
            Me.___OnPropertyChanged("Garant_ZipCode")
            ' ZipCode is reported as changed too, because the reference is matched by comparing an
            ' entity's Id with this key, so a new key can mean a different referenced entity.
            Me.___OnPropertyChanged("ZipCode")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Garant_Country As System.Nullable(Of Integer)
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Garant_Country() As System.Nullable(Of Integer)
            Get
                Return Me._Garant_Country
            End Get
            Set(value As System.Nullable(Of Integer))

                If (Object.Equals(Me.Garant_Country, value)) Then Return
                Me._Garant_Country = value
                Me.OnGarant_CountryChanged()
                Me.OnPropertyChanged("Garant_Country")

            End Set
        End Property

        Private Sub OnGarant_CountryChanged()
            Me.___OnPropertyChanged("Garant_Country")
            ' Same dual notification as for the ZipCode key, here naming the Country reference
            ' that depends on Garant_Country.
            Me.___OnPropertyChanged("Country")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Garant_Numbers As System.Nullable(Of Integer)
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Garant_Numbers() As System.Nullable(Of Integer)
            Get
                Return Me._Garant_Numbers
            End Get
            Set(value As System.Nullable(Of Integer))

                If (Object.Equals(Me.Garant_Numbers, value)) Then Return
                Me._Garant_Numbers = value
                Me.OnGarant_NumbersChanged()
                Me.OnPropertyChanged("Garant_Numbers")

            End Set
        End Property

        Private Sub OnGarant_NumbersChanged()
            Me.___OnPropertyChanged("Garant_Numbers")
            ' Names Numbers as well, since that reference is matched against Garant_Numbers.
            Me.___OnPropertyChanged("Numbers")
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ZipCode As ZipCode
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ZipCode() As ZipCode
            Get
                ' The EntityRef built in __ZipCode holds a setter lambda for _ZipCode and is run
                ' before the field is read. Code that wants the resolved reference should go
                ' through this property rather than read _ZipCode directly.
                Me.__ZipCode.EnsureValueInitialized()
                Return Me._ZipCode
            End Get
            Set(value As ZipCode)

                ' The old value is read through the getter, so the comparison and the unlinking
                ' below act on the same value a caller of the getter would see.
                Dim oldValue As ZipCode = Me.ZipCode

                ' Comparison is by object identity. Assigning the same ZipCode object again is a
                ' no-op with no notifications, and the key is not rewritten.
                If (oldValue Is value) Then Return
                If Not (oldValue Is Nothing) Then

                    ' The field is cleared and the EntityRef informed before oldValue's
                    ' ZipCodeGarant collection drops this entity, so during that removal this
                    ' Garant no longer points at oldValue.
                    Me._ZipCode = Nothing
                    Me.__ZipCode.OnValueSet()
                    oldValue.ZipCodeGarant.Remove(Me)

                End If
                ' The foreign key is rewritten only when ___Host is set; without one, only the
                ' reference and the two collections change, and Garant_ZipCode keeps its previous
                ' number. With a host, assigning a ZipCode whose Id is 7 sets Garant_ZipCode to 7.
                ' That raises Garant_ZipCode and ZipCode notifications through
                ' OnGarant_ZipCodeChanged while _ZipCode still holds Nothing.
                If Not (Me.___Host Is Nothing) Then
                    If Not (value Is Nothing) Then
                        Me.Garant_ZipCode = value.Id
                    Else
                        Me.Garant_ZipCode = Nothing
                    End If
                End If
                ' The new value is stored only after the key is updated, and only then is this
                ' entity added to the new target's __ZipCodeGarant. The target's collection
                ' therefore receives a Garant that already points at it.
                Me._ZipCode = value
                Me.__ZipCode.OnValueSet()
                If Not (value Is Nothing) Then
                    value.__ZipCodeGarant.Add(Me)
                End If
                ' Both channels fire once more after the link is complete, now reporting the final
                ' value, with the base notification first.
                Me.___OnPropertyChanged("ZipCode")
                Me.OnPropertyChanged("ZipCode")

            End Set
        End Property

        ''' <summary>
        ''' Bridges the interface's untyped entity to the typed property, so every assignment
        ''' through IImplementation runs the full setter above. CType throws InvalidCastException
        ''' for an entity of another type, while Nothing clears the reference.
        ''' </summary>
        Private Property IImplementation_ZipCode() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.ZipCode
            Get
                Return Me.ZipCode
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ZipCode = CType(value, ZipCode)
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Country As Country
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Country() As Country
            Get
                Me.__Country.EnsureValueInitialized()
                Return Me._Country
            End Get
            Set(value As Country)

                ' Mirrors the ZipCode setter step for step, using Garant_Country, __Country and
                ' the CountryGarant members on the Country side.
                Dim oldValue As Country = Me.Country

                If (oldValue Is value) Then Return
                If Not (oldValue Is Nothing) Then

                    Me._Country = Nothing
                    Me.__Country.OnValueSet()
                    oldValue.CountryGarant.Remove(Me)

                End If
                ' As with ZipCode, the Garant_Country key is left unchanged when no host is
                ' attached.
                If Not (Me.___Host Is Nothing) Then
                    If Not (value Is Nothing) Then
                        Me.Garant_Country = value.Id
                    Else
                        Me.Garant_Country = Nothing
                    End If
                End If
                Me._Country = value
                Me.__Country.OnValueSet()
                If Not (value Is Nothing) Then
                    value.__CountryGarant.Add(Me)
                End If
                Me.___OnPropertyChanged("Country")
                Me.OnPropertyChanged("Country")

            End Set
        End Property

        ''' <summary>
        ''' Interface bridge for Country, with the same cast rule as for ZipCode.
        ''' </summary>
        Private Property IImplementation_Country() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Country
            Get
                Return Me.Country
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Country = CType(value, Country)
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Numbers As Numbers
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Numbers() As Numbers
            Get
                Me.__Numbers.EnsureValueInitialized()
                Return Me._Numbers
            End Get
            Set(value As Numbers)

                ' Same unlink, rekey and relink sequence as ZipCode, applied to Numbers and its
                ' NumbersGarant members.
                Dim oldValue As Numbers = Me.Numbers

                If (oldValue Is value) Then Return
                If Not (oldValue Is Nothing) Then

                    Me._Numbers = Nothing
                    Me.__Numbers.OnValueSet()
                    oldValue.NumbersGarant.Remove(Me)

                End If
                ' With a host attached, assigning Nothing sets Garant_Numbers to Nothing. This
                ' raises Garant_Numbers and Numbers notifications before the field is cleared of
                ' the new value's slot.
                If Not (Me.___Host Is Nothing) Then
                    If Not (value Is Nothing) Then
                        Me.Garant_Numbers = value.Id
                    Else
                        Me.Garant_Numbers = Nothing
                    End If
                End If
                Me._Numbers = value
                Me.__Numbers.OnValueSet()
                If Not (value Is Nothing) Then
                    value.__NumbersGarant.Add(Me)
                End If
                Me.___OnPropertyChanged("Numbers")
                Me.OnPropertyChanged("Numbers")

            End Set
        End Property

        Private Property IImplementation_Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Numbers
            Get
                Return Me.Numbers
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Numbers = CType(value, Numbers)
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ReOffKopfCollection As System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ReOffKopfCollection() As System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)
            Get
                ' The getter only runs the EntityRefCollection step and then returns the field.
                ' The collection object itself was created in the constructor, so no lazy creation
                ' happens here.
                Me.__ReOffKopfCollection.EnsureValueInitialized()
                Return Me._ReOffKopfCollection
            End Get
            Set(value As System.Data.Services.Client.DataServiceCollection(Of ReOffKopf))

                ' Replaces the whole collection object with no equality check and no
                ' ___OnPropertyChanged call, so only PropertyChanged listeners learn of it. The
                ' EntityRefCollection reads _ReOffKopfCollection through its lambda on each call,
                ' so it sees the new object.
                Me._ReOffKopfCollection = value
                Me.OnPropertyChanged("ReOffKopfCollection")

            End Set
        End Property

        ''' <summary>
        ''' Exposes the collection to the interface only as a read-only IEnumerable, so code working
        ''' through IImplementation cannot replace it.
        ''' </summary>
        Private ReadOnly Property IImplementation_ReOffKopfCollection() As System.Collections.IEnumerable Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return Me.ReOffKopfCollection
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged([property] As String)
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. When nobody listens, the check skips building the event arguments.
            If Not (Me.PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub

#Region "Relationships and Entity References"

        Private ___ZipCode As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
        ''' <summary>
        ''' The EntityRef is created on first use rather than in the constructor. It receives the
        ''' owner, the property name, the key column it depends on, a predicate choosing the entity
        ''' whose Id equals Garant_ZipCode, and a getter and setter over _ZipCode.
        ''' </summary>
        Private ReadOnly Property __ZipCode() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)
            Get
                If (Me.___ZipCode Is Nothing) Then
                    ' Object.Equals compares boxed values, so an entity with Id 12 matches when
                    ' Garant_ZipCode holds 12. An Id of 12 never matches a key of Nothing.
                    Me.___ZipCode = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ZipCode)(Me, _
                        "ZipCode", _
                        New String() {"Garant_ZipCode"}, _
                        Function(e) (Object.Equals(e.Id, Me.Garant_ZipCode)), _
                        Function() Me._ZipCode, _
                        Sub(e) Me._ZipCode = e)
                End If
                Return Me.___ZipCode
            End Get
        End Property

        Private ___Country As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
        Private ReadOnly Property __Country() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)
            Get
                If (Me.___Country Is Nothing) Then
                    ' Built the same way as __ZipCode, but bound to Garant_Country and the
                    ' _Country field.
                    Me.___Country = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Country)(Me, _
                        "Country", _
                        New String() {"Garant_Country"}, _
                        Function(e) (Object.Equals(e.Id, Me.Garant_Country)), _
                        Function() Me._Country, _
                        Sub(e) Me._Country = e)
                End If
                Return Me.___Country
            End Get
        End Property

        Private ___Numbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
        Private ReadOnly Property __Numbers() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
            Get
                If (Me.___Numbers Is Nothing) Then
                    ' Built the same way again, bound to Garant_Numbers and the _Numbers field.
                    Me.___Numbers = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)(Me, _
                        "Numbers", _
                        New String() {"Garant_Numbers"}, _
                        Function(e) (Object.Equals(e.Id, Me.Garant_Numbers)), _
                        Function() Me._Numbers, _
                        Sub(e) Me._Numbers = e)
                End If
                Return Me.___Numbers
            End Get
        End Property

        Private ___ReOffKopfCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
        ''' <summary>
        ''' This is Friend rather than Private, unlike the three single references, so other classes
        ''' in this assembly can reach it, as this class reaches ZipCode's __ZipCodeGarant.
        ''' </summary>
        Friend ReadOnly Property __ReOffKopfCollection() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
            Get
                If (Me.___ReOffKopfCollection Is Nothing) Then
                    ' No key-column list is passed here. The predicate selects ReOffKopf entities
                    ' whose ReOffKopf_Garant equals this Garant's Id, so changing Id changes which
                    ' records it accepts.
                    Me.___ReOffKopfCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)(Me, _
                        "ReOffKopfCollection", _
                        Function() Me._ReOffKopfCollection, _
                        Function(e) Object.Equals(e.ReOffKopf_Garant, Me.Id))
                End If
                Return Me.___ReOffKopfCollection
            End Get
        End Property

#End Region

    End Class

End Namespace
