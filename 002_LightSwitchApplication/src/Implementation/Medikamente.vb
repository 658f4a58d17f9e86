' Holds one Medikamente record on the client: scalar values in private fields, links to a related
' MWST and a related Numbers entity, and a forwarding layer for the details IImplementation
' interface. Each scalar setter skips a value equal to the stored one. Otherwise it stores the
' value and reports the change twice: once through the inherited ___OnPropertyChanged and once
' through the public PropertyChanged event. The two links keep a key property and an object
' reference in step through lazily built EntityRef helpers, and move this entity between the
' related entities' child collections. CreateMedikamente fills its values through the same
' setters, so building an entity raises the same notifications as later edits. Option Strict Off
' permits implicit narrowing conversions anywhere in the file.
Option Strict Off
Option Explicit On
Option Infer Off
Option Compare Binary

#Region "Usings"
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Windows
Imports Microsoft.LightSwitch.Client
Imports Microsoft.LightSwitch.Client.Internal
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Framework.Client
Imports Microsoft.LightSwitch.Presentation
Imports Microsoft.LightSwitch.RuntimeServer
Imports Microsoft.LightSwitch.Threading
Imports Microsoft.LightSwitch.Utilities

#End Region

Namespace Implementation

#Region "Entities"
''' <summary>
''' Serialized as a data contract and addressed by the data service through its Id key in the set
''' named MedikamenteSet. DebuggerNonUserCode makes the debugger step over these members by default.
''' The base EntityBase supplies ___OnPropertyChanged and ___Host, which the setters below rely on.
''' </summary>
<GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
 DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"), _
 DebuggerNonUserCodeAttribute(), _
 EntitySetAttribute("MedikamenteSet"), _
 DataServiceKeyAttribute("Id")> _
Public Class Medikamente
    Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
    Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Medikamente.DetailsClass.IImplementation

#Region "Extensibility Method Declarations"

    ''' <summary>
    ''' Runs when the key Medikamente_MWST changes and also announces MWSTCollection, because
    ''' __MWSTCollection matches the related entity by that key. A binding on the navigation
    ''' property is therefore told to refresh even when only the number was edited, for example from
    ''' 3 to 5.
    ''' </summary>
    Private Sub OnMedikamente_MWSTChanged()
        ___OnPropertyChanged("Medikamente_MWST")
        ___OnPropertyChanged("MWSTCollection")
    End Sub

    ''' <summary>
    ''' Same pairing for the Numbers link: a change to the Medikamente_Numbers key also announces
    ''' Numbers, since the __Numbers predicate reads that key.
    ''' </summary>
    Private Sub OnMedikamente_NumbersChanged()
        ___OnPropertyChanged("Medikamente_Numbers")
        ___OnPropertyChanged("Numbers")
    End Sub


#End Region

#Region "Construction"
    ''' <summary>
    ''' Takes Id, RowVersion, Erfassungscode, Bezeichnung, Vp_Inkl and the MWST key. Every other
    ''' field keeps its default, which is Nothing for the Nullable and String fields, and the
    ''' Numbers key stays empty.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateMedikamente(ID As Integer, rowVersion As Byte(), erfassungscode As String, bezeichnung As String, vp_Inkl As Decimal, medikamente_MWST As Integer) As Medikamente

        ' Create a new Medikamente object.
        Dim entity As Medikamente = New Medikamente()

        ' Initialize its properties.
        entity.Id = ID
        ' Each assignment runs the property setter and raises notifications unless the value
        ' equals the field default. With ID = 0, vp_Inkl = 0 or rowVersion = Nothing, the setter
        ' sees no change and stays silent.
        entity.RowVersion = rowVersion
        entity.Erfassungscode = erfassungscode
        entity.Bezeichnung = bezeichnung
        entity.Vp_Inkl = vp_Inkl
        ' Only the key number is set here; MWSTCollection is not assigned, so no MWST collection
        ' receives this entity at this point. The object link is reached later through
        ' __MWSTCollection, whose predicate reads this number.
        entity.Medikamente_MWST = medikamente_MWST

        Return entity

    End Function

#End Region

#Region "Properties Explicitly Declared For This Type"


    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Id() As Integer

        Get
            Return _Id
        End Get
        Set(ByVal value As Integer)

            ' Object.Equals boxes both Integers and compares their values, so assigning the
            ' current Id returns early with no notification. The comparison reads through the
            ' property rather than the field.
            If Object.Equals(Id, value) Then
                Return
            End If

            _Id = value
            ' The helper notifies through the inherited ___OnPropertyChanged, and the following
            ' line raises the public PropertyChanged event. Each side hears once per real change,
            ' in that order.
            OnIdChanged()
            OnPropertyChanged("Id")

        End Set

    End Property
    ''' <summary>
    ''' Starts at 0 for an entity built with New, so the first assignment of 0 is not reported.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Id As Integer
    ''' <summary>
    ''' The On...Changed helpers only pass the property name to the inherited ___OnPropertyChanged.
    ''' They run before OnPropertyChanged in each setter, so inherited listeners are notified before
    ''' PropertyChanged subscribers.
    ''' </summary>
    Private Sub OnIdChanged()
        ___OnPropertyChanged("Id")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property RowVersion() As Byte()

        Get
            ' Hands out a fresh copy of the stored array on each read, so a caller that edits the
            ' returned bytes never alters the stored version. A stored Nothing is returned as
            ' Nothing.
            If _RowVersion IsNot Nothing Then
                Return CType(_RowVersion.Clone, Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())

            ' The comparison is by content, so an array equal to the stored version is not
            ' treated as a change.
            If StructuralComparisons.StructuralEqualityComparer.Equals(RowVersion, value) Then
                Return
            End If

            ' The array passed in is kept as given; copying happens only on reads. Structural
            ' comparison treats Nothing and a zero-length array as different, so going from
            ' Nothing to an empty array counts as a change and notifies.
            _RowVersion = value
            OnRowVersionChanged()
            OnPropertyChanged("RowVersion")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _RowVersion As Byte()
    Private Sub OnRowVersionChanged()
        ___OnPropertyChanged("RowVersion")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Medi_Nr() As System.Nullable(Of Integer)

        Get
            Return _Medi_Nr
        End Get
        Set(ByVal value As System.Nullable(Of Integer))

            ' For Nullable(Of Integer), boxing turns an empty value into Nothing, so Nothing to
            ' Nothing is no change, while Nothing to 0 is a change and notifies.
            If Object.Equals(Medi_Nr, value) Then
                Return
            End If

            _Medi_Nr = value
            OnMedi_NrChanged()
            OnPropertyChanged("Medi_Nr")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Medi_Nr As System.Nullable(Of Integer)
    Private Sub OnMedi_NrChanged()
        ___OnPropertyChanged("Medi_Nr")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Erfassungscode() As String

        Get
            Return _Erfassungscode
        End Get
        Set(ByVal value As String)

            ' Object.Equals on two strings is ordinal and case-sensitive, so changing "abc" to
            ' "ABC" notifies. Nothing and an empty string count as different values.
            If Object.Equals(Erfassungscode, value) Then
                Return
            End If

            _Erfassungscode = value
            OnErfassungscodeChanged()
            OnPropertyChanged("Erfassungscode")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Erfassungscode As String
    Private Sub OnErfassungscodeChanged()
        ___OnPropertyChanged("Erfassungscode")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Bezeichnung() As String

        Get
            Return _Bezeichnung
        End Get
        Set(ByVal value As String)

            If Object.Equals(Bezeichnung, value) Then
                Return
            End If

            _Bezeichnung = value
            OnBezeichnungChanged()
            OnPropertyChanged("Bezeichnung")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Bezeichnung As String
    Private Sub OnBezeichnungChanged()
        ___OnPropertyChanged("Bezeichnung")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Ean_Code() As String

        Get
            Return _Ean_Code
        End Get
        Set(ByVal value As String)

            If Object.Equals(Ean_Code, value) Then
                Return
            End If

            _Ean_Code = value
            OnEan_CodeChanged()
            OnPropertyChanged("Ean_Code")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Ean_Code As String
    Private Sub OnEan_CodeChanged()
        ___OnPropertyChanged("Ean_Code")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Iks_Code() As String

        Get
            Return _Iks_Code
        End Get
        Set(ByVal value As String)

            If Object.Equals(Iks_Code, value) Then
                Return
            End If

            _Iks_Code = value
            OnIks_CodeChanged()
            OnPropertyChanged("Iks_Code")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Iks_Code As String
    Private Sub OnIks_CodeChanged()
        ___OnPropertyChanged("Iks_Code")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Pharma_Code() As String

        Get
            Return _Pharma_Code
        End Get
        Set(ByVal value As String)

            If Object.Equals(Pharma_Code, value) Then
                Return
            End If

            _Pharma_Code = value
            OnPharma_CodeChanged()
            OnPropertyChanged("Pharma_Code")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Pharma_Code As String
    Private Sub OnPharma_CodeChanged()
        ___OnPropertyChanged("Pharma_Code")
    End Sub

    ''' <summary>
    ''' Three states are possible, Nothing, True and False. Moving from Nothing to False is a
    ''' change, because boxed False does not equal Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Anbruch() As System.Nullable(Of Boolean)

        Get
            Return _Anbruch
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))

            If Object.Equals(Anbruch, value) Then
                Return
            End If

            _Anbruch = value
            OnAnbruchChanged()
            OnPropertyChanged("Anbruch")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Anbruch As System.Nullable(Of Boolean)
    Private Sub OnAnbruchChanged()
        ___OnPropertyChanged("Anbruch")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property EP_Exkl() As System.Nullable(Of Decimal)

        Get
            Return _EP_Exkl
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))

            ' Decimal equality is numeric, so assigning 2.50 while 2.5 is stored counts as no
            ' change, and the stored 2.5 keeps its scale. The same holds for the other Decimal
            ' setters.
            If Object.Equals(EP_Exkl, value) Then
                Return
            End If

            _EP_Exkl = value
            OnEP_ExklChanged()
            OnPropertyChanged("EP_Exkl")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _EP_Exkl As System.Nullable(Of Decimal)
    Private Sub OnEP_ExklChanged()
        ___OnPropertyChanged("EP_Exkl")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Ep_Exkl_Neu() As System.Nullable(Of Decimal)

        Get
            Return _Ep_Exkl_Neu
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))

            If Object.Equals(Ep_Exkl_Neu, value) Then
                Return
            End If

            _Ep_Exkl_Neu = value
            OnEp_Exkl_NeuChanged()
            OnPropertyChanged("Ep_Exkl_Neu")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Ep_Exkl_Neu As System.Nullable(Of Decimal)
    Private Sub OnEp_Exkl_NeuChanged()
        ___OnPropertyChanged("Ep_Exkl_Neu")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Ep_Exkl_Date() As System.Nullable(Of DateTime)

        Get
            Return _Ep_Exkl_Date
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))

            ' DateTime equality compares ticks only. A value that differs from the stored one only
            ' in Kind, such as Local versus Utc with the same ticks, is neither stored nor
            ' reported.
            If Object.Equals(Ep_Exkl_Date, value) Then
                Return
            End If

            _Ep_Exkl_Date = value
            OnEp_Exkl_DateChanged()
            OnPropertyChanged("Ep_Exkl_Date")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Ep_Exkl_Date As System.Nullable(Of DateTime)
    Private Sub OnEp_Exkl_DateChanged()
        ___OnPropertyChanged("Ep_Exkl_Date")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Vp_Exkl() As System.Nullable(Of Decimal)

        Get
            Return _Vp_Exkl
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))

            If Object.Equals(Vp_Exkl, value) Then
                Return
            End If

            _Vp_Exkl = value
            OnVp_ExklChanged()
            OnPropertyChanged("Vp_Exkl")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Vp_Exkl As System.Nullable(Of Decimal)
    Private Sub OnVp_ExklChanged()
        ___OnPropertyChanged("Vp_Exkl")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Vp_Exkl_Neu() As System.Nullable(Of Decimal)

        Get
            Return _Vp_Exkl_Neu
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))

            If Object.Equals(Vp_Exkl_Neu, value) Then
                Return
            End If

            _Vp_Exkl_Neu = value
            OnVp_Exkl_NeuChanged()
            OnPropertyChanged("Vp_Exkl_Neu")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Vp_Exkl_Neu As System.Nullable(Of Decimal)
    Private Sub OnVp_Exkl_NeuChanged()
        ___OnPropertyChanged("Vp_Exkl_Neu")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Vp_Exkl_Date() As System.Nullable(Of DateTime)

        Get
            Return _Vp_Exkl_Date
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))

            If Object.Equals(Vp_Exkl_Date, value) Then
                Return
            End If

            _Vp_Exkl_Date = value
            OnVp_Exkl_DateChanged()
            OnPropertyChanged("Vp_Exkl_Date")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Vp_Exkl_Date As System.Nullable(Of DateTime)
    Private Sub OnVp_Exkl_DateChanged()
        ___OnPropertyChanged("Vp_Exkl_Date")
    End Sub

    ''' <summary>
    ''' Unlike the Nullable decimals around it, this Decimal can't be empty. A new entity starts at
    ''' 0, and assigning 0 raises nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Vp_Inkl() As Decimal

        Get
            Return _Vp_Inkl
        End Get
        Set(ByVal value As Decimal)

            If Object.Equals(Vp_Inkl, value) Then
                Return
            End If

            _Vp_Inkl = value
            OnVp_InklChanged()
            OnPropertyChanged("Vp_Inkl")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Vp_Inkl As Decimal
    Private Sub OnVp_InklChanged()
        ___OnPropertyChanged("Vp_Inkl")
    End Sub

    ''' <summary>
    ''' Frei1 through Frei12, and Bemerkung after them, repeat the string pattern: ordinal
    ''' comparison, store, then two notifications under the property's own name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei1() As String

        Get
            Return _Frei1
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei1, value) Then
                Return
            End If

            _Frei1 = value
            OnFrei1Changed()
            OnPropertyChanged("Frei1")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei1 As String
    Private Sub OnFrei1Changed()
        ___OnPropertyChanged("Frei1")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei2() As String

        Get
            Return _Frei2
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei2, value) Then
                Return
            End If

            _Frei2 = value
            OnFrei2Changed()
            OnPropertyChanged("Frei2")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei2 As String
    Private Sub OnFrei2Changed()
        ___OnPropertyChanged("Frei2")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei3() As String

        Get
            Return _Frei3
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei3, value) Then
                Return
            End If

            _Frei3 = value
            OnFrei3Changed()
            OnPropertyChanged("Frei3")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei3 As String
    Private Sub OnFrei3Changed()
        ___OnPropertyChanged("Frei3")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei4() As String

        Get
            Return _Frei4
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei4, value) Then
                Return
            End If

            _Frei4 = value
            OnFrei4Changed()
            OnPropertyChanged("Frei4")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei4 As String
    Private Sub OnFrei4Changed()
        ___OnPropertyChanged("Frei4")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei5() As String

        Get
            Return _Frei5
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei5, value) Then
                Return
            End If

            _Frei5 = value
            OnFrei5Changed()
            OnPropertyChanged("Frei5")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei5 As String
    Private Sub OnFrei5Changed()
        ___OnPropertyChanged("Frei5")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei6() As String

        Get
            Return _Frei6
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei6, value) Then
                Return
            End If

            _Frei6 = value
            OnFrei6Changed()
            OnPropertyChanged("Frei6")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei6 As String
    Private Sub OnFrei6Changed()
        ___OnPropertyChanged("Frei6")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei7() As String

        Get
            Return _Frei7
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei7, value) Then
                Return
            End If

            _Frei7 = value
            OnFrei7Changed()
            OnPropertyChanged("Frei7")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei7 As String
    Private Sub OnFrei7Changed()
        ___OnPropertyChanged("Frei7")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei8() As String

        Get
            Return _Frei8
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei8, value) Then
                Return
            End If

            _Frei8 = value
            OnFrei8Changed()
            OnPropertyChanged("Frei8")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei8 As String
    Private Sub OnFrei8Changed()
        ___OnPropertyChanged("Frei8")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei9() As String

        Get
            Return _Frei9
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei9, value) Then
                Return
            End If

            _Frei9 = value
            OnFrei9Changed()
            OnPropertyChanged("Frei9")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei9 As String
    Private Sub OnFrei9Changed()
        ___OnPropertyChanged("Frei9")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei10() As String

        Get
            Return _Frei10
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei10, value) Then
                Return
            End If

            _Frei10 = value
            OnFrei10Changed()
            OnPropertyChanged("Frei10")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei10 As String
    Private Sub OnFrei10Changed()
        ___OnPropertyChanged("Frei10")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei11() As String

        Get
            Return _Frei11
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei11, value) Then
                Return
            End If

            _Frei11 = value
            OnFrei11Changed()
            OnPropertyChanged("Frei11")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei11 As String
    Private Sub OnFrei11Changed()
        ___OnPropertyChanged("Frei11")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Frei12() As String

        Get
            Return _Frei12
        End Get
        Set(ByVal value As String)

            If Object.Equals(Frei12, value) Then
                Return
            End If

            _Frei12 = value
            OnFrei12Changed()
            OnPropertyChanged("Frei12")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Frei12 As String
    Private Sub OnFrei12Changed()
        ___OnPropertyChanged("Frei12")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Bemerkung() As String

        Get
            Return _Bemerkung
        End Get
        Set(ByVal value As String)

            If Object.Equals(Bemerkung, value) Then
                Return
            End If

            _Bemerkung = value
            OnBemerkungChanged()
            OnPropertyChanged("Bemerkung")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Bemerkung As String
    Private Sub OnBemerkungChanged()
        ___OnPropertyChanged("Bemerkung")
    End Sub

    ''' <summary>
    ''' Nullable like Medi_Nr, so Nothing and 0 are distinct stored states.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Nr_Mde_LB() As System.Nullable(Of Integer)

        Get
            Return _Nr_Mde_LB
        End Get
        Set(ByVal value As System.Nullable(Of Integer))

            If Object.Equals(Nr_Mde_LB, value) Then
                Return
            End If

            _Nr_Mde_LB = value
            OnNr_Mde_LBChanged()
            OnPropertyChanged("Nr_Mde_LB")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Nr_Mde_LB As System.Nullable(Of Integer)
    Private Sub OnNr_Mde_LBChanged()
        ___OnPropertyChanged("Nr_Mde_LB")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property VP_inkl_Neu() As System.Nullable(Of Decimal)

        Get
            Return _VP_inkl_Neu
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))

            If Object.Equals(VP_inkl_Neu, value) Then
                Return
            End If

            _VP_inkl_Neu = value
            OnVP_inkl_NeuChanged()
            OnPropertyChanged("VP_inkl_Neu")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _VP_inkl_Neu As System.Nullable(Of Decimal)
    Private Sub OnVP_inkl_NeuChanged()
        ___OnPropertyChanged("VP_inkl_Neu")
    End Sub

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property VP_inkl_Date() As System.Nullable(Of DateTime)

        Get
            Return _VP_inkl_Date
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))

            If Object.Equals(VP_inkl_Date, value) Then
                Return
            End If

            _VP_inkl_Date = value
            OnVP_inkl_DateChanged()
            OnPropertyChanged("VP_inkl_Date")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _VP_inkl_Date As System.Nullable(Of DateTime)
    Private Sub OnVP_inkl_DateChanged()
        ___OnPropertyChanged("VP_inkl_Date")
    End Sub

    ''' <summary>
    ''' This Integer is the key that links to an MWST. __MWSTCollection matches candidates against
    ''' it, and the MWSTCollection setter writes it while a host is attached. Because the type isn't
    ''' Nullable, clearing the link stores 0 rather than an empty key.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Medikamente_MWST() As Integer

        Get
            Return _Medikamente_MWST
        End Get
        Set(ByVal value As Integer)

            If Object.Equals(Medikamente_MWST, value) Then
                Return
            End If

            ' This setter writes only the key field. It doesn't assign _MWSTCollection or touch
            ' any Medikamente collection itself; only the extra MWSTCollection notification from
            ' OnMedikamente_MWSTChanged reaches the link.
            _Medikamente_MWST = value
            OnMedikamente_MWSTChanged()
            OnPropertyChanged("Medikamente_MWST")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Medikamente_MWST As Integer
    ''' <summary>
    ''' Gets or sets the MWST Entity.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property MWSTCollection() As MWST

        Get
            ' The EntityRef holds a writer for _MWSTCollection, and this call lets it initialize
            ' that field before the field is read. The field itself is then returned and may be
            ' Nothing.
            Me.__MWSTCollection.EnsureValueInitialized()
            Return Me._MWSTCollection

        End Get
        Set(ByVal value As MWST)

            ' Reading through the getter, not the field, runs that initialization first, so the
            ' comparison and the detach step below see the same object a caller would get.
            Dim current As MWST = Me.MWSTCollection
            ' This compares references, not Ids. Assigning the same instance is a no-op, but a
            ' different instance with the same Id goes through the full detach and attach.
            If (Object.ReferenceEquals(current, value)) Then
                Return
            End If

            ' Detach from the old parent. The field is cleared and the EntityRef told of it before
            ' this entity is removed from the old MWST's Medikamente collection, so during that
            ' removal the field already reads Nothing.
            If (Not current Is Nothing) Then
                Me._MWSTCollection = Nothing
                Me.__MWSTCollection.OnValueSet()
                current.Medikamente.Remove(Me)
            End If

            ' The key is written only when ___Host is set. On an entity without a host, the object
            ' link changes below while Medikamente_MWST keeps its previous number.
            If (Not Me.___Host Is Nothing) Then
                If (Not value Is Nothing) Then
                    ' Writing the key runs its own setter, which reports both the key and
                    ' MWSTCollection before the link field is set below. A listener reacting at
                    ' that moment still reads the old state of _MWSTCollection.
                    Me.Medikamente_MWST = value.Id
                Else
                    ' Nothing converts to 0 for this Integer, so clearing the link on a hosted
                    ' entity with key 4 stores 0. If the key was already 0, the setter raises
                    ' nothing.
                    Me.Medikamente_MWST = Nothing
                End If
            End If

            ' Attach: store the new object, notify the EntityRef, then add this entity to the new
            ' parent's inner __Medikamente collection. Both sides of the link are updated here
            ' from this one assignment.
            Me._MWSTCollection = value
            Me.__MWSTCollection.OnValueSet()
            If (Not value Is Nothing) Then
                value.__Medikamente.Add(Me)
            End If
            ' Both channels are notified last, after the key, the field and both collections have
            ' been updated, so a listener reading MWSTCollection at this point sees the new
            ' object.
            Me.___OnPropertyChanged("MWSTCollection")
            Me.OnPropertyChanged("MWSTCollection")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _MWSTCollection As MWST
    ''' <summary>
    ''' Cache for the helper; stays Nothing until __MWSTCollection first builds it.
    ''' </summary>
    Private ___MWSTCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
    Private ReadOnly Property __MWSTCollection() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
        Get
            If Me.___MWSTCollection Is Nothing Then
                ' The helper receives this entity, the navigation property name, the key property
                ' names it depends on, a match predicate, and a reader and writer for
                ' _MWSTCollection. The predicate reads Medikamente_MWST each time it runs, so it
                ' tests the key's current value: with key 5, only a candidate whose Id equals 5
                ' passes.
                Me.___MWSTCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)( _
                    Me, _
                    "MWSTCollection", _
                    New String() {"Medikamente_MWST"}, _
                    Function(e) Object.Equals(e.Id, Me.Medikamente_MWST), _
                    Function() Me._MWSTCollection, _
                    Sub(e) Me._MWSTCollection = e)
            End If
            Return Me.___MWSTCollection
        End Get
    End Property
    ''' <summary>
    ''' Unlike the MWST key, this key is Nullable, so clearing the Numbers link stores a real
    ''' Nothing. An empty key boxes to Nothing, and the __Numbers predicate then matches no
    ''' candidate whose Id holds a value.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Medikamente_Numbers() As System.Nullable(Of Integer)

        Get
            Return _Medikamente_Numbers
        End Get
        Set(ByVal value As System.Nullable(Of Integer))

            If Object.Equals(Medikamente_Numbers, value) Then
                Return
            End If

            _Medikamente_Numbers = value
            OnMedikamente_NumbersChanged()
            OnPropertyChanged("Medikamente_Numbers")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Medikamente_Numbers As System.Nullable(Of Integer)
    ''' <summary>
    ''' Gets or sets the Numbers Entity.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Numbers() As Numbers

        Get
            ' Same lazy step as MWSTCollection: the Numbers EntityRef may fill _Numbers before it
            ' is returned, and the result may be Nothing.
            Me.__Numbers.EnsureValueInitialized()
            Return Me._Numbers

        End Get
        Set(ByVal value As Numbers)

            ' Mirrors the MWSTCollection setter step for step. The differences are the inverse
            ' collections (MedikamenteNumbers for removal, __MedikamenteNumbers for adding) and
            ' the Nullable key.
            Dim current As Numbers = Me.Numbers
            If (Object.ReferenceEquals(current, value)) Then
                Return
            End If

            ' Clear the field and notify the helper before leaving the old parent's
            ' MedikamenteNumbers, so during that removal this entity already reports no Numbers.
            If (Not current Is Nothing) Then
                Me._Numbers = Nothing
                Me.__Numbers.OnValueSet()
                current.MedikamenteNumbers.Remove(Me)
            End If

            ' As with the MWST link, the key follows the object only while ___Host is set;
            ' otherwise Medikamente_Numbers keeps its earlier value.
            If (Not Me.___Host Is Nothing) Then
                If (Not value Is Nothing) Then
                    Me.Medikamente_Numbers = value.Id
                Else
                    ' Here Nothing stays Nothing because the key is Nullable(Of Integer). Clearing
                    ' the link on a hosted entity with key 7 leaves the key empty and reports both
                    ' the key and Numbers.
                    Me.Medikamente_Numbers = Nothing
                End If
            End If

            Me._Numbers = value
            Me.__Numbers.OnValueSet()
            If (Not value Is Nothing) Then
                ' The new parent learns of this entity through its inner __MedikamenteNumbers
                ' collection, after the field already points to that parent.
                value.__MedikamenteNumbers.Add(Me)
            End If
            ' Raised after all state is consistent, on both the inherited channel and the public
            ' event.
            Me.___OnPropertyChanged("Numbers")
            Me.OnPropertyChanged("Numbers")

        End Set

    End Property
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Numbers As Numbers
    Private ___Numbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
    Private ReadOnly Property __Numbers() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)
        Get
            If Me.___Numbers Is Nothing Then
                ' Built once and cached in ___Numbers. The predicate rereads Medikamente_Numbers
                ' on each call and compares it to a candidate's Id with Object.Equals, and the
                ' reader and writer give the helper access to _Numbers.
                Me.___Numbers = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Numbers)( _
                    Me, _
                    "Numbers", _
                    New String() {"Medikamente_Numbers"}, _
                    Function(e) Object.Equals(e.Id, Me.Medikamente_Numbers), _
                    Function() Me._Numbers, _
                    Sub(e) Me._Numbers = e)
            End If
            Return Me.___Numbers
        End Get
    End Property

#End Region

#Region "INotifyPropertyChanged Members"

    ''' <summary>
    ''' The event behind INotifyPropertyChanged. OnPropertyChanged raises it for each real change,
    ''' separately from the inherited ___OnPropertyChanged channel.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can add work around each change report. If nobody has
    ''' subscribed, RaiseEvent does nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

#End Region

#Region "IImplementation Members"


    ''' <summary>
    ''' The interface members below are private and forward to the public properties. A write
    ''' through IImplementation therefore runs the same equality check, link maintenance and
    ''' notifications as a direct write.
    ''' </summary>
    Private Property Id1 As Integer Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set(ByVal value As Integer)
            Me.Id = value
        End Set
    End Property

    ''' <summary>
    ''' Reads through the interface get the same copy-on-read array as RowVersion, and writes get
    ''' the same structural comparison.
    ''' </summary>
    Private Property RowVersion1 As Byte() Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(ByVal value As Byte())
            Me.RowVersion = value
        End Set
    End Property

    Private Property Medi_Nr1 As Global.System.Nullable(Of Integer) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Medi_Nr
        Get
            Return Me.Medi_Nr
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.Medi_Nr = value
        End Set
    End Property

    Private Property Erfassungscode1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Erfassungscode
        Get
            Return Me.Erfassungscode
        End Get
        Set(ByVal value As String)
            Me.Erfassungscode = value
        End Set
    End Property

    Private Property Bezeichnung1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(ByVal value As String)
            Me.Bezeichnung = value
        End Set
    End Property

    Private Property Ean_Code1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ean_Code
        Get
            Return Me.Ean_Code
        End Get
        Set(ByVal value As String)
            Me.Ean_Code = value
        End Set
    End Property

    Private Property Iks_Code1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Iks_Code
        Get
            Return Me.Iks_Code
        End Get
        Set(ByVal value As String)
            Me.Iks_Code = value
        End Set
    End Property

    Private Property Pharma_Code1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Pharma_Code
        Get
            Return Me.Pharma_Code
        End Get
        Set(ByVal value As String)
            Me.Pharma_Code = value
        End Set
    End Property

    Private Property Anbruch1 As Global.System.Nullable(Of Boolean) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Anbruch
        Get
            Return Me.Anbruch
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.Anbruch = value
        End Set
    End Property

    Private Property EP_Exkl1 As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.EP_Exkl
        Get
            Return Me.EP_Exkl
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.EP_Exkl = value
        End Set
    End Property

    Private Property Ep_Exkl_Neu1 As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ep_Exkl_Neu
        Get
            Return Me.Ep_Exkl_Neu
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.Ep_Exkl_Neu = value
        End Set
    End Property

    Private Property Ep_Exkl_Date1 As Global.System.Nullable(Of Date) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ep_Exkl_Date
        Get
            Return Me.Ep_Exkl_Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.Ep_Exkl_Date = value
        End Set
    End Property

    Private Property Vp_Exkl1 As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl
        Get
            Return Me.Vp_Exkl
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.Vp_Exkl = value
        End Set
    End Property

    Private Property Vp_Exkl_Neu1 As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl_Neu
        Get
            Return Me.Vp_Exkl_Neu
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.Vp_Exkl_Neu = value
        End Set
    End Property

    Private Property Vp_Exkl_Date1 As Global.System.Nullable(Of Date) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl_Date
        Get
            Return Me.Vp_Exkl_Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.Vp_Exkl_Date = value
        End Set
    End Property

    ''' <summary>
    ''' The only decimal member exposed to the interface without Nullable, so it can't carry an
    ''' empty value through this path.
    ''' </summary>
    Private Property Vp_Inkl1 As Decimal Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Inkl
        Get
            Return Me.Vp_Inkl
        End Get
        Set(ByVal value As Decimal)
            Me.Vp_Inkl = value
        End Set
    End Property

    ''' <summary>
    ''' Frei11 is already the name of a public property, so this member can't take the name formed
    ''' by appending 1 and gets a different suffix.
    ''' </summary>
    Private Property Frei1Implementation As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei1
        Get
            Return Me.Frei1
        End Get
        Set(ByVal value As String)
            Me.Frei1 = value
        End Set
    End Property

    Private Property Frei21 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei2
        Get
            Return Me.Frei2
        End Get
        Set(ByVal value As String)
            Me.Frei2 = value
        End Set
    End Property

    Private Property Frei31 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei3
        Get
            Return Me.Frei3
        End Get
        Set(ByVal value As String)
            Me.Frei3 = value
        End Set
    End Property

    Private Property Frei41 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei4
        Get
            Return Me.Frei4
        End Get
        Set(ByVal value As String)
            Me.Frei4 = value
        End Set
    End Property

    Private Property Frei51 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei5
        Get
            Return Me.Frei5
        End Get
        Set(ByVal value As String)
            Me.Frei5 = value
        End Set
    End Property

    Private Property Frei61 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei6
        Get
            Return Me.Frei6
        End Get
        Set(ByVal value As String)
            Me.Frei6 = value
        End Set
    End Property

    Private Property Frei71 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei7
        Get
            Return Me.Frei7
        End Get
        Set(ByVal value As String)
            Me.Frei7 = value
        End Set
    End Property

    Private Property Frei81 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei8
        Get
            Return Me.Frei8
        End Get
        Set(ByVal value As String)
            Me.Frei8 = value
        End Set
    End Property

    Private Property Frei91 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei9
        Get
            Return Me.Frei9
        End Get
        Set(ByVal value As String)
            Me.Frei9 = value
        End Set
    End Property

    Private Property Frei101 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei10
        Get
            Return Me.Frei10
        End Get
        Set(ByVal value As String)
            Me.Frei10 = value
        End Set
    End Property

    Private Property Frei111 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei11
        Get
            Return Me.Frei11
        End Get
        Set(ByVal value As String)
            Me.Frei11 = value
        End Set
    End Property

    Private Property Frei121 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei12
        Get
            Return Me.Frei12
        End Get
        Set(ByVal value As String)
            Me.Frei12 = value
        End Set
    End Property

    Private Property Bemerkung1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Bemerkung
        Get
            Return Me.Bemerkung
        End Get
        Set(ByVal value As String)
            Me.Bemerkung = value
        End Set
    End Property

    Private Property Nr_Mde_LB1 As Global.System.Nullable(Of Integer) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Nr_Mde_LB
        Get
            Return Me.Nr_Mde_LB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.Nr_Mde_LB = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards like the rest; a Nothing written here clears VP_inkl_Neu and notifies only if a
    ''' value was stored.
    ''' </summary>
    Private Property VP_inkl_Neu1 As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.VP_inkl_Neu
        Get
            Return Me.VP_inkl_Neu
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.VP_inkl_Neu = value
        End Set
    End Property

    Private Property VP_inkl_Date1 As Global.System.Nullable(Of Date) Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.VP_inkl_Date
        Get
            Return Me.VP_inkl_Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.VP_inkl_Date = value
        End Set
    End Property

    ''' <summary>
    ''' The interface uses the broader IEntityImplementation type. Reading returns the MWST object,
    ''' and the write below converts back to MWST.
    ''' </summary>
    Private Property MWSTCollection1 As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.MWSTCollection
        Get
            Return Me.MWSTCollection
        End Get
        Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' CType throws InvalidCastException for an implementation that isn't an MWST. Nothing
            ' converts to Nothing and clears the link through the normal setter, including the
            ' detach from the old parent.
            Me.MWSTCollection = CType(value, MWST)
        End Set
    End Property

    Private Property Numbers1 As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Numbers
        Get
            Return Me.Numbers
        End Get
        Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' Same conversion as for MWSTCollection: a non-Numbers implementation throws, and
            ' Nothing clears the link and, with a host attached, empties the Nullable key.
            Me.Numbers = CType(value, Numbers)
        End Set
    End Property


#End Region

End Class

#End Region


End Namespace
