' Client-side entity for one NumbersSet record, with an integer key, a byte-array row version,
' Name, Prefix, a nullable Double Number, and five collections of related Patient, Garant,
' Mitarbeiter, Medikamente and ReOffKopf entities. Every scalar setter returns early when the new
' value equals the current one. Otherwise it stores the value, passes the name to the base class's
' ___OnPropertyChanged, and then raises PropertyChanged. Each collection getter first has a lazily
' created EntityRefCollection initialize the value; that helper's predicate ties a related item to
' this record by comparing one of the item's properties with Id. The explicit interface members
' forward to the public properties, so the same checks apply.
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Runtime.Serialization

Namespace Implementation
''' <summary>
''' Id is the key named by DataServiceKey and NumbersSet is the set named by EntitySet; these
''' strings must follow any rename of the property or the set.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>
<Global.System.Data.Services.Common.EntitySetAttribute("NumbersSet")>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>
Public Class Numbers
Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation
Implements System.ComponentModel.INotifyPropertyChanged


#Region "Class Numbers Constructors"


''' <summary>
''' Class Numbers Constructor
''' </summary>
Public Sub New()

    ' The base constructor runs first, then each of the five collections is created empty with
    ' TrackingMode.None, so no DataServiceContext records items added to them directly.
    MyBase.New

        Me._Patientnummer = New Global.System.Data.Services.Client.DataServiceCollection(Of Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Me._NumbersGarant = New Global.System.Data.Services.Client.DataServiceCollection(Of Garant)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Me._MitarbeiterNumbers = New Global.System.Data.Services.Client.DataServiceCollection(Of Mitarbeiter)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Me._MedikamenteNumbers = New Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Me._ReOffKopfCollection = New Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)

End Sub

#End Region

'''<summary>
'''Factory method creates new Numbers.
'''</summary>

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
   Public Shared Function CreateNumbers(ID As Integer,
rowVersion As Byte(),
name As String
) As Numbers


    ' Only Id, RowVersion and Name are assigned, so Prefix and Number stay Nothing. Each
    ' assignment goes through its setter and notifies only when it differs from the default: an ID
    ' of 5 raises, 0 does not.
    Dim newNumbers As New Numbers()

    ' Initialize properties that do not allow null values.
    newNumbers.Id = ID
    ' The passed array becomes the stored row version itself; it is not copied on the way in.
    newNumbers.RowVersion = rowVersion
    newNumbers.Name = name

    Return newNumbers
End Function

#Region "Simple Properties"

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Id As Integer

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Id As Integer
    Get

        Return Me._Id

    End Get
    Set(value As Integer)

        ' Writing the key that is already held returns here, so neither notification fires.
        If Object.Equals(Me.Id, value) Then
            Return
        End If

        Me._Id = value
        ' OnIdChanged reaches the base class before PropertyChanged subscribers run; every scalar
        ' setter in this class keeps that order.
        Me.OnIdChanged
    Me.OnPropertyChanged("Id")

    End Set
End Property
Private Sub OnIdChanged()
    Me.___OnPropertyChanged("Id")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _RowVersion As Byte()

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property RowVersion As Byte()
    Get

        ' A copy is returned, or Nothing when no version is stored, so the stored row version
        ' cannot be altered in place through the getter.
        Return If(Me._RowVersion Is Nothing, Nothing, DirectCast(Me._RowVersion.Clone(), Byte()))

    End Get
    Set(value As Byte())

        ' The comparison is by content, so an array equal to the stored version is not
        ' treated as a change.
        If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
            Return
        End If

        ' Reached only when contents differ: with {1,2} stored, a new {1,2} array returns early,
        ' while {1,3} is stored here. Two Nothing values also compare equal, so clearing an empty
        ' row version raises nothing.
        Me._RowVersion = value
        Me.OnRowVersionChanged
    Me.OnPropertyChanged("RowVersion")

    End Set
End Property
Private Sub OnRowVersionChanged()
    Me.___OnPropertyChanged("RowVersion")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Name As String

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Name As String
    Get

        Return Me._Name

    End Get
    Set(value As String)

        ' Object.Equals on two strings compares characters ordinally, so "Abc" to "abc" raises a
        ' change, while an equal string built elsewhere does not.
        If Object.Equals(Me.Name, value) Then
            Return
        End If

        Me._Name = value
        Me.OnNameChanged
    Me.OnPropertyChanged("Name")

    End Set
End Property
Private Sub OnNameChanged()
    Me.___OnPropertyChanged("Name")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Prefix As String

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Prefix As String
    Get

        Return Me._Prefix

    End Get
    Set(value As String)

        ' The same rule as Name applies; Prefix is not set by CreateNumbers and stays Nothing
        ' until a caller assigns it.
        If Object.Equals(Me.Prefix, value) Then
            Return
        End If

        Me._Prefix = value
        Me.OnPrefixChanged
    Me.OnPropertyChanged("Prefix")

    End Set
End Property
Private Sub OnPrefixChanged()
    Me.___OnPropertyChanged("Prefix")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Number As Global.System.Nullable(Of Double)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Number As Global.System.Nullable(Of Double)
    Get

        Return Me._Number

    End Get
    Set(value As Global.System.Nullable(Of Double))

        ' Both sides are boxed Nullable(Of Double), and Nothing boxes to a null reference. So
        ' Nothing to 0.0 is a change, while 2.5 to 2.5 returns early. Double.Equals also treats
        ' NaN as equal to NaN, so assigning NaN twice notifies once.
        If Object.Equals(Me.Number, value) Then
            Return
        End If

        Me._Number = value
        Me.OnNumberChanged
    Me.OnPropertyChanged("Number")

    End Set
End Property
Private Sub OnNumberChanged()
    Me.___OnPropertyChanged("Number")
End Sub


#End Region

#Region "Navigation Properties"

''' <summary>
''' Backing field for the Patient collection, holding the empty untracked collection from the
''' constructor until a caller replaces it.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Patientnummer As Global.System.Data.Services.Client.DataServiceCollection(Of Patient)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Patientnummer As Global.System.Data.Services.Client.DataServiceCollection(Of Patient)
    Get

        ' Initialization is requested on every read, not only the first, and always before the
        ' field is returned.
        Me.__Patientnummer.EnsureValueInitialized()

        Return Me._Patientnummer

    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of Patient))
        ' There is no equality check and no ___OnPropertyChanged call here, so any assignment,
        ' even of the same collection, raises PropertyChanged.
        Me._Patientnummer = value
        Me.OnPropertyChanged("Patientnummer")
    End Set
End Property

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _NumbersGarant As Global.System.Data.Services.Client.DataServiceCollection(Of Garant)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property NumbersGarant As Global.System.Data.Services.Client.DataServiceCollection(Of Garant)
    Get

        ' This follows the same read sequence as Patientnummer: the Garant helper is built if
        ' needed and asked to initialize before the field is returned.
        Me.__NumbersGarant.EnsureValueInitialized()

        Return Me._NumbersGarant

    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of Garant))
        ' A replacement assigned here is also what the helper sees, because its value lambda reads
        ' _NumbersGarant each time it runs.
        Me._NumbersGarant = value
        Me.OnPropertyChanged("NumbersGarant")
    End Set
End Property

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _MitarbeiterNumbers As Global.System.Data.Services.Client.DataServiceCollection(Of Mitarbeiter)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property MitarbeiterNumbers As Global.System.Data.Services.Client.DataServiceCollection(Of Mitarbeiter)
    Get

        ' The Mitarbeiter helper is created on first read and asked to initialize before the
        ' collection is handed out.
        Me.__MitarbeiterNumbers.EnsureValueInitialized()

        Return Me._MitarbeiterNumbers

    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of Mitarbeiter))
        Me._MitarbeiterNumbers = value
        Me.OnPropertyChanged("MitarbeiterNumbers")
    End Set
End Property

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _MedikamenteNumbers As Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property MedikamenteNumbers As Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente)
    Get

        ' The Medikamente helper follows the same order: it is built if missing, initialized, and
        ' then the field is returned.
        Me.__MedikamenteNumbers.EnsureValueInitialized()

        Return Me._MedikamenteNumbers

    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente))
        Me._MedikamenteNumbers = value
        Me.OnPropertyChanged("MedikamenteNumbers")
    End Set
End Property

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _ReOffKopfCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property ReOffKopfCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)
    Get

        ' The ReOffKopf helper is initialized before the collection is returned, just like the
        ' other four navigation properties.
        Me.__ReOffKopfCollection.EnsureValueInitialized()

        Return Me._ReOffKopfCollection

    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf))
        Me._ReOffKopfCollection = value
        Me.OnPropertyChanged("ReOffKopfCollection")
    End Set
End Property

#End Region


#Region "INotifyPropertyChanged Members"

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged([property] As String)
        ' Handlers are called only when at least one is attached; because the method is
        ' Overridable, a subclass can change how notifications are raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

#End Region


#Region " Explicit Interface Implementations for Details "

        #Region " LightSwitchApplication.Numbers.DetailsClass.IImplementation "
            '' Id
            '' Implementing property Id for interface IImplementation
            Private Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_Id() As Integer _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Id
                Get
                    Return Me.Id
                End Get
                Set
                    ' Writing through Me.Id keeps the equality check and both notifications for
                    ' writes made via the details interface.
                    Me.Id= Value
                End Set

            End Property
            '' RowVersion
            '' Implementing property RowVersion for interface IImplementation
            Private Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_RowVersion() As Byte() _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.RowVersion
                Get
                    Return Me.RowVersion
                End Get
                Set
                    ' The interface setter reaches the structural comparison too, so a row version
                    ' with equal contents written this way is also ignored.
                    Me.RowVersion= Value
                End Set

            End Property
            '' Name
            '' Implementing property Name for interface IImplementation
            Private Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_Name() As String _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Name
                Get
                    Return Me.Name
                End Get
                Set
                    Me.Name= Value
                End Set

            End Property
            '' Prefix
            '' Implementing property Prefix for interface IImplementation
            Private Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_Prefix() As String _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Prefix
                Get
                    Return Me.Prefix
                End Get
                Set
                    Me.Prefix= Value
                End Set

            End Property
            '' Number
            '' Implementing property Number for interface IImplementation
            Private Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_Number() As Global.System.Nullable(Of Double) _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Number
                Get
                    Return Me.Number
                End Get
                Set
                    ' The value crosses the interface as Nullable(Of Double), so Nothing reaches
                    ' the setter unchanged and is compared as described there.
                    Me.Number= Value
                End Set

            End Property

            '' Patientnummer
            Private ReadOnly Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_Patientnummer() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Patientnummer
                Get
                    ' This is a read-only IEnumerable view of the same DataServiceCollection;
                    ' reading it runs the public getter's initialization step.
                    Return Me.Patientnummer
                End Get
            End Property

            '' NumbersGarant
            Private ReadOnly Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_NumbersGarant() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.NumbersGarant
                Get
                    Return Me.NumbersGarant
                End Get
            End Property

            '' MitarbeiterNumbers
            Private ReadOnly Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_MitarbeiterNumbers() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.MitarbeiterNumbers
                Get
                    Return Me.MitarbeiterNumbers
                End Get
            End Property

            '' MedikamenteNumbers
            Private ReadOnly Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_MedikamenteNumbers() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.MedikamenteNumbers
                Get
                    Return Me.MedikamenteNumbers
                End Get
            End Property

            '' ReOffKopfCollection
            Private ReadOnly Property LightSwitchApplication_Numbers_DetailsClass_IImplementation_ReOffKopfCollection() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.ReOffKopfCollection
                Get
                    Return Me.ReOffKopfCollection
                End Get
            End Property

        #End Region

#End Region



#Region " Entity Sets "

''' <summary>
''' Cache for the Patient helper; it stays Nothing until __Patientnummer is first read and is reused
''' afterwards.
''' </summary>
Private ___Patientnummer As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Patient)

    Friend ReadOnly Property __Patientnummer As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Patient)
        Get
            If ___Patientnummer Is Nothing Then
                ' The helper receives the owner, the navigation name, a lambda returning the
                ' current _Patientnummer, and a predicate testing Patient_Numbers against Id. Id
                ' is read whenever the predicate runs, so with Id = 7 a Patient whose
                ' Patient_Numbers holds the Integer 7 matches and one holding 8 does not.
                ___Patientnummer = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Patient)(Me, "Patientnummer", Function() Me._Patientnummer, Function(e) Object.Equals(e.Patient_Numbers, Id))
            End If
            Return ___Patientnummer
        End Get
    End Property

Private ___NumbersGarant As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Garant)

    Friend ReadOnly Property __NumbersGarant As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Garant)
        Get
            If ___NumbersGarant Is Nothing Then
                ' For Garant items the predicate compares Garant_Numbers with this record's
                ' current Id.
                ___NumbersGarant = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Garant)(Me, "NumbersGarant", Function() Me._NumbersGarant, Function(e) Object.Equals(e.Garant_Numbers, Id))
            End If
            Return ___NumbersGarant
        End Get
    End Property

Private ___MitarbeiterNumbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Mitarbeiter)

    Friend ReadOnly Property __MitarbeiterNumbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Mitarbeiter)
        Get
            If ___MitarbeiterNumbers Is Nothing Then
                ' For Mitarbeiter items the link property is Mitarbeiter_Numbers, compared with Id
                ' each time the predicate runs.
                ___MitarbeiterNumbers = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Mitarbeiter)(Me, "MitarbeiterNumbers", Function() Me._MitarbeiterNumbers, Function(e) Object.Equals(e.Mitarbeiter_Numbers, Id))
            End If
            Return ___MitarbeiterNumbers
        End Get
    End Property

Private ___MedikamenteNumbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)

    Friend ReadOnly Property __MedikamenteNumbers As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)
        Get
            If ___MedikamenteNumbers Is Nothing Then
                ' For Medikamente items the predicate compares Medikamente_Numbers with the
                ' current Id.
                ___MedikamenteNumbers = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)(Me, "MedikamenteNumbers", Function() Me._MedikamenteNumbers, Function(e) Object.Equals(e.Medikamente_Numbers, Id))
            End If
            Return ___MedikamenteNumbers
        End Get
    End Property

Private ___ReOffKopfCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)

    Friend ReadOnly Property __ReOffKopfCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
        Get
            If ___ReOffKopfCollection Is Nothing Then
                ' For ReOffKopf items the predicate compares ReOffKopf_Numbers with Id, and the
                ' value lambda reads the field at call time.
                ___ReOffKopfCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)(Me, "ReOffKopfCollection", Function() Me._ReOffKopfCollection, Function(e) Object.Equals(e.ReOffKopf_Numbers, Id))
            End If
            Return ___ReOffKopfCollection
        End Get
    End Property

#End Region

End Class
End Namespace
