' Holds one entity of the set "ReOffPosSet", keyed by Id, with text, date, decimal and flag values
' and four links to other entities. Every public setter stores a value only when it differs from
' the current one. A stored change is reported twice: first through the inherited
' ___OnPropertyChanged channel, then through the INotifyPropertyChanged event. Each link pairs an
' integer key property with an object property backed by a lazily created EntityRef, and the
' object setters keep the key, the object and the other entity's ReOffPosCollection in step.
' Private members implementing DetailsClass.IImplementation forward to the public properties, so
' changes made through the interface take the same checks and notifications.
Namespace Implementation

    ''' <summary>
    ''' The EntitySet and DataServiceKey attributes place instances in the data service set
    ''' "ReOffPosSet" and identify each one by its Id property. DataContract makes the class usable
    ''' with the data contract serializer. DebuggerNonUserCode makes the debugger step over these
    ''' members.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("ReOffPosSet")>  _
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>  _
    Public Class ReOffPos
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation
    
        ''' <summary>
        ''' Each private field below backs the public property named the same without the leading
        ''' underscore. In this class the scalar fields are written only by their property setters.
        ''' Because of that, every change after construction passes through the equality check and
        ''' the notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
    
        ''' <summary>
        ''' Holds the array passed to the RowVersion setter. The getter hands out clones of it,
        ''' never this array itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Eingabe As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Allcode As String
    
        ''' <summary>
        ''' A non-nullable Date holds the type's default value until it is assigned, which is why
        ''' CreateReOffPos takes a value for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _erfasst As Date
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfasst_durch As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_D As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_F As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_I As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_E As String
    
        ''' <summary>
        ''' Plain string field read and written only through the C1 property. Like the other
        ''' reference fields it is Nothing until assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _C1 As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _C3 As String
    
        ''' <summary>
        ''' Nullable(Of Decimal) fields start as Nothing, not 0. The setters treat Nothing and 0 as
        ''' different values, so moving between them raises change notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Einheit As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Anzahl As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Fr As Global.System.Nullable(Of Decimal)
    
        ''' <summary>
        ''' Typed Nullable(Of Date), so it stays Nothing until a date value is set through Rabatt.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Rabatt As Global.System.Nullable(Of Date)
    
        ''' <summary>
        ''' Nullable(Of Boolean) allows three states: Nothing, True and False. Changing from False
        ''' to Nothing counts as a change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Vp_inkl As Global.System.Nullable(Of Boolean)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Add_Total_inkl As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Add_Total_exkl As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Ktyp As String
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FlagLagerOk As Global.System.Nullable(Of Boolean)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Anbrucheinheiten As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Anzahl_alt As Global.System.Nullable(Of Decimal)
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Zahnnummer As Global.System.Nullable(Of Integer)
    
        ''' <summary>
        ''' The four integer key fields are non-nullable. A value of 0 is what the object setters
        ''' write when their link is cleared while the entity has a host.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPos_ReOffKopf As Integer
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPos_Subtotal As Integer
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPos_MWST As Integer
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPos_Mitarbeiter As Integer
    
        ''' <summary>
        ''' Holds the related entity object once it is loaded or assigned. It can still be Nothing
        ''' while _ReOffPos_ReOffKopf already has a key, until the EntityRef fills it in. The
        ''' EntityRef lambdas read and write this field directly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopf As Global.LightSwitchApplication.Implementation.ReOffKopf
    
        ''' <summary>
        ''' The object linked through C2 is of type Subtotal. Its key lives in _ReOffPos_Subtotal,
        ''' not in a field named after C2.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _C2 As Global.LightSwitchApplication.Implementation.Subtotal
    
        ''' <summary>
        ''' Backs the MWST object property. Its key is kept in _ReOffPos_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWST As Global.LightSwitchApplication.Implementation.MWST
    
        ''' <summary>
        ''' Backs erfasst_fuer, a Mitarbeiter object whose key is kept in _ReOffPos_Mitarbeiter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _erfasst_fuer As Global.LightSwitchApplication.Implementation.Mitarbeiter
    
        ''' <summary>
        ''' Builds an entity from the values that have non-nullable or required slots: the key, row
        ''' version, several strings, the date and the four link keys. Everything else is left at
        ''' its default.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateReOffPos(ID As Integer, rowVersion() As Byte, erfassungscode As String, erfasst As Date, leistung_D As String, c1 As String, c3 As String, reOffPos_ReOffKopf As Integer, reOffPos_Subtotal As Integer, reOffPos_MWST As Integer, reOffPos_Mitarbeiter As Integer) As Global.LightSwitchApplication.Implementation.ReOffPos
            Dim ReOffPos As New Global.LightSwitchApplication.Implementation.ReOffPos()
            ' Each assignment runs the public setter, so it fires notifications only when the
            ' argument differs from the default. For example, ID 5 differs from 0, so it is stored
            ' and reported, while ID 0 is silently skipped.
            ReOffPos.Id = ID
            ' The first comparison is against Nothing, so any non-Nothing array is stored. A
            ' Nothing argument leaves the property Nothing with no notification.
            ReOffPos.RowVersion = rowVersion
            ReOffPos.Erfassungscode = erfassungscode
            ReOffPos.erfasst = erfasst
            ReOffPos.Leistung_D = leistung_D
            ReOffPos.C1 = c1
            ReOffPos.C3 = c3
            ' Only the integer keys are set here; no related objects are attached. When the object
            ' properties are first read, the EntityRef predicates match candidates whose Id equals
            ' these keys.
            ReOffPos.ReOffPos_ReOffKopf = reOffPos_ReOffKopf
            ReOffPos.ReOffPos_Subtotal = reOffPos_Subtotal
            ReOffPos.ReOffPos_MWST = reOffPos_MWST
            ReOffPos.ReOffPos_Mitarbeiter = reOffPos_Mitarbeiter
            ' Eingabe, Allcode, Erfasst_durch, the Leistung_F/I/E strings and every nullable value
            ' are still Nothing at this point.
            Return ReOffPos
        End Function
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals boxes both Integers and compares their values. Setting 5 when the
                ' property already holds 5 changes nothing and raises no event.
                If Object.Equals(Me.Id, value) = False Then
                    Me._Id = value
                    ' The field is stored before either notification, so handlers on both channels
                    ' read the new value. The internal channel fires before the public
                    ' PropertyChanged event.
                    Me.OnIdChanged
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion As Byte()
            Get
                ' When no version has been stored, Nothing is returned rather than an empty array.
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' Clone returns Object, so CType turns it back into Byte(). A shallow copy is
                    ' enough for a byte array, and writing into the returned array leaves the
                    ' stored one untouched.
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = False Then
                    ' The check above reads through the getter, so each set clones the stored
                    ' array once before comparing. The new array is stored as passed, not copied.
                    Me._RowVersion = value
                    Me.OnRowVersionChanged
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Eingabe As String
            Get
                Return Me._Eingabe
            End Get
            Set
                ' For strings, Object.Equals uses String's ordinal value equality. The same text
                ' in another string instance is not a change, but "abc" against "ABC" is. Nothing
                ' against an empty string also counts as a change.
                If Object.Equals(Me.Eingabe, value) = False Then
                    Me._Eingabe = value
                    Me.OnEingabeChanged
                    Me.OnPropertyChanged("Eingabe")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode As String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                If Object.Equals(Me.Erfassungscode, value) = False Then
                    Me._Erfassungscode = value
                    Me.OnErfassungscodeChanged
                    Me.OnPropertyChanged("Erfassungscode")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Allcode As String
            Get
                Return Me._Allcode
            End Get
            Set
                If Object.Equals(Me.Allcode, value) = False Then
                    Me._Allcode = value
                    Me.OnAllcodeChanged
                    Me.OnPropertyChanged("Allcode")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property erfasst As Date
            Get
                Return Me._erfasst
            End Get
            Set
                ' Object.Equals on two Dates uses DateTime.Equals, which compares ticks only. Two
                ' values with the same ticks but a different Kind are treated as equal and raise
                ' nothing.
                If Object.Equals(Me.erfasst, value) = False Then
                    Me._erfasst = value
                    Me.OnerfasstChanged
                    Me.OnPropertyChanged("erfasst")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfasst_durch As String
            Get
                Return Me._Erfasst_durch
            End Get
            Set
                If Object.Equals(Me.Erfasst_durch, value) = False Then
                    Me._Erfasst_durch = value
                    Me.OnErfasst_durchChanged
                    Me.OnPropertyChanged("Erfasst_durch")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_D As String
            Get
                Return Me._Leistung_D
            End Get
            Set
                ' Leistung_D is one of the strings CreateReOffPos requires, but this setter itself
                ' accepts Nothing like any other string property.
                If Object.Equals(Me.Leistung_D, value) = False Then
                    Me._Leistung_D = value
                    Me.OnLeistung_DChanged
                    Me.OnPropertyChanged("Leistung_D")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_F As String
            Get
                Return Me._Leistung_F
            End Get
            Set
                If Object.Equals(Me.Leistung_F, value) = False Then
                    Me._Leistung_F = value
                    Me.OnLeistung_FChanged
                    Me.OnPropertyChanged("Leistung_F")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_I As String
            Get
                Return Me._Leistung_I
            End Get
            Set
                If Object.Equals(Me.Leistung_I, value) = False Then
                    Me._Leistung_I = value
                    Me.OnLeistung_IChanged
                    Me.OnPropertyChanged("Leistung_I")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_E As String
            Get
                Return Me._Leistung_E
            End Get
            Set
                If Object.Equals(Me.Leistung_E, value) = False Then
                    Me._Leistung_E = value
                    Me.OnLeistung_EChanged
                    Me.OnPropertyChanged("Leistung_E")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property C1 As String
            Get
                Return Me._C1
            End Get
            Set
                ' Plain string property; the equality check and double notification are the same
                ' as for the other text values.
                If Object.Equals(Me.C1, value) = False Then
                    Me._C1 = value
                    Me.OnC1Changed
                    Me.OnPropertyChanged("C1")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property C3 As String
            Get
                Return Me._C3
            End Get
            Set
                If Object.Equals(Me.C3, value) = False Then
                    Me._C3 = value
                    Me.OnC3Changed
                    Me.OnPropertyChanged("C3")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Einheit As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Einheit
            End Get
            Set
                ' Object.Equals on two boxed Decimals compares numeric value, not scale. Setting
                ' 1.00 over a stored 1.0 is no change and leaves the stored scale as it was.
                ' Nothing over Nothing is also no change.
                If Object.Equals(Me.Einheit, value) = False Then
                    Me._Einheit = value
                    Me.OnEinheitChanged
                    Me.OnPropertyChanged("Einheit")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Anzahl As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Anzahl
            End Get
            Set
                If Object.Equals(Me.Anzahl, value) = False Then
                    Me._Anzahl = value
                    Me.OnAnzahlChanged
                    Me.OnPropertyChanged("Anzahl")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Fr As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Tp_Fr
            End Get
            Set
                ' Same value rules as Einheit: Nothing differs from 0, and numerically equal
                ' decimals with different scale are treated as unchanged.
                If Object.Equals(Me.Tp_Fr, value) = False Then
                    Me._Tp_Fr = value
                    Me.OnTp_FrChanged
                    Me.OnPropertyChanged("Tp_Fr")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Rabatt As Global.System.Nullable(Of Date)
            Get
                Return Me._Rabatt
            End Get
            Set
                ' Nullable(Of Date) compares like Date once both sides hold a value. Nothing
                ' against any date is a change.
                If Object.Equals(Me.Rabatt, value) = False Then
                    Me._Rabatt = value
                    Me.OnRabattChanged
                    Me.OnPropertyChanged("Rabatt")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Vp_inkl As Global.System.Nullable(Of Boolean)
            Get
                Return Me._Vp_inkl
            End Get
            Set
                ' With three states, each of Nothing, True and False differs from the other two,
                ' so every real transition notifies.
                If Object.Equals(Me.Vp_inkl, value) = False Then
                    Me._Vp_inkl = value
                    Me.OnVp_inklChanged
                    Me.OnPropertyChanged("Vp_inkl")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Add_Total_inkl As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Add_Total_inkl
            End Get
            Set
                If Object.Equals(Me.Add_Total_inkl, value) = False Then
                    Me._Add_Total_inkl = value
                    Me.OnAdd_Total_inklChanged
                    Me.OnPropertyChanged("Add_Total_inkl")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Add_Total_exkl As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Add_Total_exkl
            End Get
            Set
                If Object.Equals(Me.Add_Total_exkl, value) = False Then
                    Me._Add_Total_exkl = value
                    Me.OnAdd_Total_exklChanged
                    Me.OnPropertyChanged("Add_Total_exkl")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Ktyp As String
            Get
                Return Me._Ktyp
            End Get
            Set
                If Object.Equals(Me.Ktyp, value) = False Then
                    Me._Ktyp = value
                    Me.OnKtypChanged
                    Me.OnPropertyChanged("Ktyp")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FlagLagerOk As Global.System.Nullable(Of Boolean)
            Get
                Return Me._FlagLagerOk
            End Get
            Set
                If Object.Equals(Me.FlagLagerOk, value) = False Then
                    Me._FlagLagerOk = value
                    Me.OnFlagLagerOkChanged
                    Me.OnPropertyChanged("FlagLagerOk")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Anbrucheinheiten As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Anbrucheinheiten
            End Get
            Set
                If Object.Equals(Me.Anbrucheinheiten, value) = False Then
                    Me._Anbrucheinheiten = value
                    Me.OnAnbrucheinheitenChanged
                    Me.OnPropertyChanged("Anbrucheinheiten")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Anzahl_alt As Global.System.Nullable(Of Decimal)
            Get
                Return Me._Anzahl_alt
            End Get
            Set
                If Object.Equals(Me.Anzahl_alt, value) = False Then
                    Me._Anzahl_alt = value
                    Me.OnAnzahl_altChanged
                    Me.OnPropertyChanged("Anzahl_alt")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Zahnnummer As Global.System.Nullable(Of Integer)
            Get
                Return Me._Zahnnummer
            End Get
            Set
                ' Nullable(Of Integer): Nothing and 0 are distinct, so clearing a stored 0 fires
                ' notifications.
                If Object.Equals(Me.Zahnnummer, value) = False Then
                    Me._Zahnnummer = value
                    Me.OnZahnnummerChanged
                    Me.OnPropertyChanged("Zahnnummer")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPos_ReOffKopf As Integer
            Get
                Return Me._ReOffPos_ReOffKopf
            End Get
            Set
                ' This key can be set directly, without going through the ReOffKopf object setter.
                ' Its changed hook then also announces ReOffKopf, because the EntityRef predicate
                ' reads this key when resolving the object.
                If Object.Equals(Me.ReOffPos_ReOffKopf, value) = False Then
                    Me._ReOffPos_ReOffKopf = value
                    Me.OnReOffPos_ReOffKopfChanged
                    Me.OnPropertyChanged("ReOffPos_ReOffKopf")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPos_Subtotal As Integer
            Get
                Return Me._ReOffPos_Subtotal
            End Get
            Set
                If Object.Equals(Me.ReOffPos_Subtotal, value) = False Then
                    Me._ReOffPos_Subtotal = value
                    Me.OnReOffPos_SubtotalChanged
                    Me.OnPropertyChanged("ReOffPos_Subtotal")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPos_MWST As Integer
            Get
                Return Me._ReOffPos_MWST
            End Get
            Set
                If Object.Equals(Me.ReOffPos_MWST, value) = False Then
                    Me._ReOffPos_MWST = value
                    Me.OnReOffPos_MWSTChanged
                    Me.OnPropertyChanged("ReOffPos_MWST")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPos_Mitarbeiter As Integer
            Get
                Return Me._ReOffPos_Mitarbeiter
            End Get
            Set
                If Object.Equals(Me.ReOffPos_Mitarbeiter, value) = False Then
                    Me._ReOffPos_Mitarbeiter = value
                    Me.OnReOffPos_MitarbeiterChanged
                    Me.OnPropertyChanged("ReOffPos_Mitarbeiter")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopf As Global.LightSwitchApplication.Implementation.ReOffKopf
            Get
                ' EnsureValueInitialized lets the EntityRef fill _ReOffKopf through its setter
                ' lambda before the field is read. Without this call, an entity made by
                ' CreateReOffPos would return Nothing here even though its key is set.
                Me.__ReOffKopf.EnsureValueInitialized
                Return Me._ReOffKopf
            End Get
            Set
                ' Reading through the property instead of the field forces that lazy load, so
                ' previous is the actual current link rather than an unloaded Nothing.
                Dim previous = Me.ReOffKopf
                ' This is a reference comparison. Assigning the object that is already linked does
                ' nothing: no key write, no collection change and no events.
                If (previous Is value) = False Then
                    If (previous Is Nothing) = False Then
                        ' The field is cleared and the EntityRef is told before this entity leaves
                        ' the old collection. Any code run by Remove therefore sees this entity
                        ' without its old link.
                        Me._ReOffKopf = Nothing
                        Me.__ReOffKopf.OnValueSet
                        ' This takes the entity out of the previous object's ReOffPosCollection,
                        ' so it is no longer listed there once it points elsewhere or nowhere.
                        previous.ReOffPosCollection.Remove(Me)
                    End If
                    ' The key is written only when ___Host is set; otherwise only the object
                    ' reference changes. With a host, linking an object whose Id is 7 stores 7,
                    ' and assigning Nothing stores 0.
                    If (Me.___Host Is Nothing) = False Then
                        If (value Is Nothing) = False Then
                            Me.ReOffPos_ReOffKopf = value.Id
                        Else
                            Me.ReOffPos_ReOffKopf = 0
                        End If
                    End If
                    ' The new object is stored only after the key has been updated, so the
                    ' EntityRef predicate and the field agree by the time OnValueSet runs.
                    Me._ReOffKopf = value
                    Me.__ReOffKopf.OnValueSet
                    If (value Is Nothing) = False Then
                        ' The entity is added to the new object's internal __ReOffPosCollection,
                        ' keeping both sides of the link in step.
                        value.__ReOffPosCollection.Add(Me)
                    End If
                    Me.___OnPropertyChanged("ReOffKopf")
                    Me.OnPropertyChanged("ReOffKopf")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property C2 As Global.LightSwitchApplication.Implementation.Subtotal
            Get
                ' Same lazy load as ReOffKopf, but through __C2. The property is named C2 while
                ' its type is Subtotal and its key is ReOffPos_Subtotal.
                Me.__C2.EnsureValueInitialized
                Return Me._C2
            End Get
            Set
                Dim previous = Me.C2
                If (previous Is value) = False Then
                    If (previous Is Nothing) = False Then
                        Me._C2 = Nothing
                        Me.__C2.OnValueSet
                        previous.ReOffPosCollection.Remove(Me)
                    End If
                    ' With a host, linking a Subtotal whose Id is 12 stores 12 in
                    ' ReOffPos_Subtotal, and clearing it stores 0. Without a host the key keeps
                    ' its old value.
                    If (Me.___Host Is Nothing) = False Then
                        If (value Is Nothing) = False Then
                            Me.ReOffPos_Subtotal = value.Id
                        Else
                            Me.ReOffPos_Subtotal = 0
                        End If
                    End If
                    Me._C2 = value
                    Me.__C2.OnValueSet
                    If (value Is Nothing) = False Then
                        value.__ReOffPosCollection.Add(Me)
                    End If
                    ' The name string must match the property name "C2", not the type name, for
                    ' listeners on either channel to react.
                    Me.___OnPropertyChanged("C2")
                    Me.OnPropertyChanged("C2")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWST As Global.LightSwitchApplication.Implementation.MWST
            Get
                Me.__MWST.EnsureValueInitialized
                Return Me._MWST
            End Get
            Set
                ' Reads through MWST so a not-yet-loaded link is resolved before it is compared
                ' with the new value.
                Dim previous = Me.MWST
                If (previous Is value) = False Then
                    If (previous Is Nothing) = False Then
                        Me._MWST = Nothing
                        Me.__MWST.OnValueSet
                        previous.ReOffPosCollection.Remove(Me)
                    End If
                    ' The ReOffPos_MWST key follows the object only when ___Host is set. Its own
                    ' setter then adds notifications for ReOffPos_MWST and MWST.
                    If (Me.___Host Is Nothing) = False Then
                        If (value Is Nothing) = False Then
                            Me.ReOffPos_MWST = value.Id
                        Else
                            Me.ReOffPos_MWST = 0
                        End If
                    End If
                    Me._MWST = value
                    Me.__MWST.OnValueSet
                    If (value Is Nothing) = False Then
                        value.__ReOffPosCollection.Add(Me)
                    End If
                    Me.___OnPropertyChanged("MWST")
                    Me.OnPropertyChanged("MWST")
                End If
            End Set
        End Property
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property erfasst_fuer As Global.LightSwitchApplication.Implementation.Mitarbeiter
            Get
                Me.__erfasst_fuer.EnsureValueInitialized
                Return Me._erfasst_fuer
            End Get
            Set
                ' erfasst_fuer links a Mitarbeiter through the key ReOffPos_Mitarbeiter. The steps
                ' and their order match the other three object setters.
                Dim previous = Me.erfasst_fuer
                If (previous Is value) = False Then
                    If (previous Is Nothing) = False Then
                        Me._erfasst_fuer = Nothing
                        Me.__erfasst_fuer.OnValueSet
                        previous.ReOffPosCollection.Remove(Me)
                    End If
                    ' When there is no host, clearing this link leaves ReOffPos_Mitarbeiter
                    ' unchanged instead of setting it to 0.
                    If (Me.___Host Is Nothing) = False Then
                        If (value Is Nothing) = False Then
                            Me.ReOffPos_Mitarbeiter = value.Id
                        Else
                            Me.ReOffPos_Mitarbeiter = 0
                        End If
                    End If
                    Me._erfasst_fuer = value
                    Me.__erfasst_fuer.OnValueSet
                    If (value Is Nothing) = False Then
                        value.__ReOffPosCollection.Add(Me)
                    End If
                    Me.___OnPropertyChanged("erfasst_fuer")
                    Me.OnPropertyChanged("erfasst_fuer")
                End If
            End Set
        End Property
    
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is Visual Basic's hidden backing field for the event. The check
            ' skips building the event arguments when no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    
        ''' <summary>
        ''' A key change announces both the key and the object property. Listeners bound to
        ''' ReOffKopf learn that it may now resolve to another entity, even though _ReOffKopf itself
        ''' is not touched here.
        ''' </summary>
        Private Sub OnReOffPos_ReOffKopfChanged()
            Me.___OnPropertyChanged("ReOffPos_ReOffKopf")
            Me.___OnPropertyChanged("ReOffKopf")
        End Sub
    
        ''' <summary>
        ''' Announces C2 together with its key, because the __C2 predicate compares candidate Ids
        ''' with ReOffPos_Subtotal.
        ''' </summary>
        Private Sub OnReOffPos_SubtotalChanged()
            Me.___OnPropertyChanged("ReOffPos_Subtotal")
            Me.___OnPropertyChanged("C2")
        End Sub
    
        Private Sub OnReOffPos_MWSTChanged()
            Me.___OnPropertyChanged("ReOffPos_MWST")
            Me.___OnPropertyChanged("MWST")
        End Sub
    
        Private Sub OnReOffPos_MitarbeiterChanged()
            Me.___OnPropertyChanged("ReOffPos_Mitarbeiter")
            Me.___OnPropertyChanged("erfasst_fuer")
        End Sub
    
        ''' <summary>
        ''' Private and reachable only through DetailsClass.IImplementation. It forwards to Id, so
        ''' writes through the interface get the same equality check and both notifications.
        ''' </summary>
        Private Property IId As Integer Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Id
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
        ''' Forwards to RowVersion, so interface callers also receive a clone, not the stored array.
        ''' </summary>
        Private Property IRowVersion As Global.System.Byte() Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Global.System.Byte())
                Me.RowVersion = value
            End Set
        End Property
    
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
    
        Private Property IEingabe As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Eingabe
            Get
                Return Me.Eingabe
            End Get
            Set(value As String)
                Me.Eingabe = value
            End Set
        End Property
    
        Private Sub OnEingabeChanged()
            Me.___OnPropertyChanged("Eingabe")
        End Sub
    
        Private Property IErfassungscode As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set(value As String)
                Me.Erfassungscode = value
            End Set
        End Property
    
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
    
        Private Property IAllcode As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Allcode
            Get
                Return Me.Allcode
            End Get
            Set(value As String)
                Me.Allcode = value
            End Set
        End Property
    
        Private Sub OnAllcodeChanged()
            Me.___OnPropertyChanged("Allcode")
        End Sub
    
        Private Property Ierfasst As Date Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.erfasst
            Get
                Return Me.erfasst
            End Get
            Set(value As Date)
                Me.erfasst = value
            End Set
        End Property
    
        Private Sub OnerfasstChanged()
            Me.___OnPropertyChanged("erfasst")
        End Sub
    
        Private Property IErfasst_durch As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Erfasst_durch
            Get
                Return Me.Erfasst_durch
            End Get
            Set(value As String)
                Me.Erfasst_durch = value
            End Set
        End Property
    
        Private Sub OnErfasst_durchChanged()
            Me.___OnPropertyChanged("Erfasst_durch")
        End Sub
    
        Private Property ILeistung_D As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set(value As String)
                Me.Leistung_D = value
            End Set
        End Property
    
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub
    
        Private Property ILeistung_F As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set(value As String)
                Me.Leistung_F = value
            End Set
        End Property
    
        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub
    
        Private Property ILeistung_I As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set(value As String)
                Me.Leistung_I = value
            End Set
        End Property
    
        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub
    
        Private Property ILeistung_E As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set(value As String)
                Me.Leistung_E = value
            End Set
        End Property
    
        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub
    
        Private Property IC1 As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C1
            Get
                Return Me.C1
            End Get
            Set(value As String)
                Me.C1 = value
            End Set
        End Property
    
        Private Sub OnC1Changed()
            Me.___OnPropertyChanged("C1")
        End Sub
    
        Private Property IC3 As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C3
            Get
                Return Me.C3
            End Get
            Set(value As String)
                Me.C3 = value
            End Set
        End Property
    
        Private Sub OnC3Changed()
            Me.___OnPropertyChanged("C3")
        End Sub
    
        Private Property IEinheit As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Einheit
            Get
                Return Me.Einheit
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                ' The value already has the target type, so this CType performs no conversion and
                ' the public setter's rules apply unchanged.
                Me.Einheit = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnEinheitChanged()
            Me.___OnPropertyChanged("Einheit")
        End Sub
    
        Private Property IAnzahl As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anzahl
            Get
                Return Me.Anzahl
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Anzahl = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnAnzahlChanged()
            Me.___OnPropertyChanged("Anzahl")
        End Sub
    
        Private Property ITp_Fr As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Tp_Fr
            Get
                Return Me.Tp_Fr
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Tp_Fr = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnTp_FrChanged()
            Me.___OnPropertyChanged("Tp_Fr")
        End Sub
    
        Private Property IRabatt As Global.System.Nullable(Of Date) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Rabatt
            Get
                Return Me.Rabatt
            End Get
            Set(value As Global.System.Nullable(Of Date))
                Me.Rabatt = CType(value, Global.System.Nullable(Of Date))
            End Set
        End Property
    
        Private Sub OnRabattChanged()
            Me.___OnPropertyChanged("Rabatt")
        End Sub
    
        Private Property IVp_inkl As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Vp_inkl
            Get
                Return Me.Vp_inkl
            End Get
            Set(value As Global.System.Nullable(Of Boolean))
                Me.Vp_inkl = CType(value, Global.System.Nullable(Of Boolean))
            End Set
        End Property
    
        Private Sub OnVp_inklChanged()
            Me.___OnPropertyChanged("Vp_inkl")
        End Sub
    
        Private Property IAdd_Total_inkl As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Add_Total_inkl
            Get
                Return Me.Add_Total_inkl
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Add_Total_inkl = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnAdd_Total_inklChanged()
            Me.___OnPropertyChanged("Add_Total_inkl")
        End Sub
    
        Private Property IAdd_Total_exkl As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Add_Total_exkl
            Get
                Return Me.Add_Total_exkl
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Add_Total_exkl = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnAdd_Total_exklChanged()
            Me.___OnPropertyChanged("Add_Total_exkl")
        End Sub
    
        Private Property IKtyp As String Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Ktyp
            Get
                Return Me.Ktyp
            End Get
            Set(value As String)
                Me.Ktyp = value
            End Set
        End Property
    
        Private Sub OnKtypChanged()
            Me.___OnPropertyChanged("Ktyp")
        End Sub
    
        Private Property IFlagLagerOk As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.FlagLagerOk
            Get
                Return Me.FlagLagerOk
            End Get
            Set(value As Global.System.Nullable(Of Boolean))
                Me.FlagLagerOk = CType(value, Global.System.Nullable(Of Boolean))
            End Set
        End Property
    
        Private Sub OnFlagLagerOkChanged()
            Me.___OnPropertyChanged("FlagLagerOk")
        End Sub
    
        Private Property IAnbrucheinheiten As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anbrucheinheiten
            Get
                Return Me.Anbrucheinheiten
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Anbrucheinheiten = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnAnbrucheinheitenChanged()
            Me.___OnPropertyChanged("Anbrucheinheiten")
        End Sub
    
        Private Property IAnzahl_alt As Global.System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anzahl_alt
            Get
                Return Me.Anzahl_alt
            End Get
            Set(value As Global.System.Nullable(Of Decimal))
                Me.Anzahl_alt = CType(value, Global.System.Nullable(Of Decimal))
            End Set
        End Property
    
        Private Sub OnAnzahl_altChanged()
            Me.___OnPropertyChanged("Anzahl_alt")
        End Sub
    
        Private Property IZahnnummer As Global.System.Nullable(Of Integer) Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Zahnnummer
            Get
                Return Me.Zahnnummer
            End Get
            Set(value As Global.System.Nullable(Of Integer))
                Me.Zahnnummer = CType(value, Global.System.Nullable(Of Integer))
            End Set
        End Property
    
        Private Sub OnZahnnummerChanged()
            Me.___OnPropertyChanged("Zahnnummer")
        End Sub
    
        ''' <summary>
        ''' The interface exposes the link as IEntityImplementation. Getting returns the ReOffKopf
        ''' object as that interface, and setting casts it back. An object of another entity type
        ''' makes CType throw InvalidCastException, while Nothing clears the link.
        ''' </summary>
        Private Property IReOffKopf As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.ReOffKopf
            Get
                Return Me.ReOffKopf
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ReOffKopf = CType(value, Global.LightSwitchApplication.Implementation.ReOffKopf)
            End Set
        End Property
    
        ''' <summary>
        ''' Stays Nothing until __ReOffKopf is first read, which happens on any get or set of
        ''' ReOffKopf.
        ''' </summary>
        Private ___ReOffKopf As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ReOffKopf)
        Private ReadOnly Property __ReOffKopf As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ReOffKopf)
            Get
                If (Me.___ReOffKopf Is Nothing) Then
                    ' Arguments: the owning entity, the object property name, the key property
                    ' names it depends on, a match predicate, and getter and setter lambdas for
                    ' _ReOffKopf. The predicate reads ReOffPos_ReOffKopf each time it runs, so a
                    ' later key change is followed: with key 7, only a candidate whose Id is 7
                    ' matches.
                    Me.___ReOffKopf = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.ReOffKopf)(Me, "ReOffKopf", New String() {"ReOffPos_ReOffKopf"}, Function(e) Object.Equals(e.Id, Me.ReOffPos_ReOffKopf), Function() Me._ReOffKopf, Sub(value) Me._ReOffKopf = value)
                End If
                Return Me.___ReOffKopf
            End Get
        End Property
    
        ''' <summary>
        ''' Casts incoming objects to Subtotal. Passing any other entity type fails the cast, and
        ''' Nothing clears C2 through its setter.
        ''' </summary>
        Private Property IC2 As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C2
            Get
                Return Me.C2
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.C2 = CType(value, Global.LightSwitchApplication.Implementation.Subtotal)
            End Set
        End Property
    
        Private ___C2 As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Subtotal)
        Private ReadOnly Property __C2 As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Subtotal)
            Get
                If (Me.___C2 Is Nothing) Then
                    ' Built on first use with the name "C2" and the key name "ReOffPos_Subtotal".
                    ' Its lambdas give the EntityRef direct access to the private _C2 field.
                    Me.___C2 = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Subtotal)(Me, "C2", New String() {"ReOffPos_Subtotal"}, Function(e) Object.Equals(e.Id, Me.ReOffPos_Subtotal), Function() Me._C2, Sub(value) Me._C2 = value)
                End If
                Return Me.___C2
            End Get
        End Property
    
        Private Property IMWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Forwards to the MWST setter, so the interface route also updates the key and the
                ' MWST object's ReOffPosCollection.
                Me.MWST = CType(value, Global.LightSwitchApplication.Implementation.MWST)
            End Set
        End Property
    
        Private ___MWST As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.MWST)
        Private ReadOnly Property __MWST As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.MWST)
            Get
                If (Me.___MWST Is Nothing) Then
                    ' The predicate compares each candidate's Id with the current ReOffPos_MWST,
                    ' so a key of 0 matches only a candidate whose Id is 0.
                    Me.___MWST = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.MWST)(Me, "MWST", New String() {"ReOffPos_MWST"}, Function(e) Object.Equals(e.Id, Me.ReOffPos_MWST), Function() Me._MWST, Sub(value) Me._MWST = value)
                End If
                Return Me.___MWST
            End Get
        End Property
    
        Private Property Ierfasst_fuer As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.erfasst_fuer
            Get
                Return Me.erfasst_fuer
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Casts to Mitarbeiter before forwarding to erfasst_fuer; an object of another
                ' type throws instead of being stored.
                Me.erfasst_fuer = CType(value, Global.LightSwitchApplication.Implementation.Mitarbeiter)
            End Set
        End Property
    
        Private ___erfasst_fuer As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
        Private ReadOnly Property __erfasst_fuer As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)
            Get
                If (Me.___erfasst_fuer Is Nothing) Then
                    ' Created once and then reused. The dependency list "ReOffPos_Mitarbeiter"
                    ' names the key whose changes make the link resolve again.
                    Me.___erfasst_fuer = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.Mitarbeiter)(Me, "erfasst_fuer", New String() {"ReOffPos_Mitarbeiter"}, Function(e) Object.Equals(e.Id, Me.ReOffPos_Mitarbeiter), Function() Me._erfasst_fuer, Sub(value) Me._erfasst_fuer = value)
                End If
                Return Me.___erfasst_fuer
            End Get
        End Property
    
    End Class
    
End Namespace
