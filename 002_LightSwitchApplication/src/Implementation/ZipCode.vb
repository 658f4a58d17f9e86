' Client-side state object for one zip code record: it stores the scalar fields Id, RowVersion,
' Plz and Ort, and five related collections of Patient, Garant and Mitarbeiter entities. Each
' scalar setter compares the old and new value and stops if they match. Otherwise it stores the
' value, calls the base-class hook ___OnPropertyChanged, and then raises the public
' PropertyChanged event, in that order. Each collection has a backing DataServiceCollection and a
' lazily created EntityRefCollection wrapper. The public getter asks the wrapper to initialize the
' value before returning the backing field. The wrapper's filter matches related entities whose
' foreign key equals this Id.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports Microsoft.LightSwitch.ClientGenerated.Implementation

Namespace Implementation

    ''' <summary>
    ''' Implementations of this class hold the CLR state of an entity that is used for tracking
    ''' changes locally before they are saved.
    ''' This is one of the primary data objects you will work with in your code.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"), _
     Global.System.Data.Services.Common.EntitySetAttribute("ZipCodeSet"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")> _
    Public Class ZipCode
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements INotifyPropertyChanged
        Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation

        ''' <summary>
        ''' Raised by OnPropertyChanged after every accepted scalar change and after every
        ''' collection replacement, with the property name as the argument.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Creates a new instance of the <see cref="Global.LightSwitchApplication.Implementation.ZipCode"/> class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateZipCode(ByVal ID As Integer, ByVal rowVersion As Byte(), ByVal plz As String, ByVal ort As String) As LightSwitchApplication.Implementation.ZipCode
            ' Values are assigned through the public setters rather than the fields, so each one
            ' goes through the equality check and may raise notifications. For example,
            ' CreateZipCode(0, Nothing, Nothing, Nothing) raises no events, because each argument
            ' equals the field's default. CreateZipCode(5, Nothing, "1234", "X") raises events for
            ' Id, Plz and Ort only.
            Dim newZipCode As New LightSwitchApplication.Implementation.ZipCode()
            newZipCode.Id = ID
            ' The setter keeps this array reference as is, so later changes the caller makes to
            ' rowVersion are visible in the stored state.
            newZipCode.RowVersion = rowVersion
            newZipCode.Plz = plz
            newZipCode.Ort = ort
            Return newZipCode
        End Function

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Id
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Object.Equals compares the boxed integers by value, so assigning the current Id
                ' again is a no-op and raises nothing.
                If Not Object.Equals(Me.Id, value) Then
                    Me._Id = value
                    ' The internal hook runs before the public event, so base-class bookkeeping
                    ' has seen the change before any PropertyChanged subscriber reacts.
                    Me.OnIdChanged()
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        ''' <summary>
        ''' Forwards the property name to the base-class hook. The Plz, Ort and RowVersion setters
        ''' use matching helpers, but the collection setters never call this hook.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte() Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.RowVersion
            Get
                ' The getter hands out a copy, so changing the returned array's bytes cannot alter
                ' the stored version. A Nothing field is returned as Nothing instead of being
                ' cloned.
                If Me._RowVersion IsNot Nothing Then
                    Return CType(Me._RowVersion.Clone, Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If Not StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    ' Stores the caller's array directly without copying it, unlike the getter,
                    ' which copies.
                    Me._RowVersion = value
                    Me.OnRowVersionChanged()
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Plz() As String Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Plz
            Get
                Return Me._Plz
            End Get
            Set(ByVal value As String)
                ' Object.Equals on strings is an ordinal, case-sensitive comparison. Changing
                ' "abc" to "ABC", or Nothing to "", counts as a change and raises both
                ' notifications.
                If Not Object.Equals(Me.Plz, value) Then
                    Me._Plz = value
                    Me.OnPlzChanged()
                    Me.OnPropertyChanged("Plz")
                End If
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Plz As String
        Private Sub OnPlzChanged()
            Me.___OnPropertyChanged("Plz")
        End Sub

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Ort() As String Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Ort
            Get
                Return Me._Ort
            End Get
            Set(ByVal value As String)
                ' Same comparison as Plz: a Nothing value and an empty string are treated as
                ' different values.
                If Not Object.Equals(Me.Ort, value) Then
                    Me._Ort = value
                    Me.OnOrtChanged()
                    Me.OnPropertyChanged("Ort")
                End If
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Ort As String
        Private Sub OnOrtChanged()
            Me.___OnPropertyChanged("Ort")
        End Sub

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PlzOrt() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                ' Initializing through the wrapper comes first so the collection is ready before
                ' the field is returned. The wrapper reads _PlzOrt through a lambda at call time,
                ' so a collection swapped in by the setter is the one it works on.
                Me.__PlzOrt.EnsureValueInitialized()
                Return Me._PlzOrt
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient))
                ' No equality check happens here and the base-class hook is not called; only the
                ' public event is raised, even if the same instance is assigned again.
                Me._PlzOrt = value
                Me.OnPropertyChanged("PlzOrt")
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty collection with no context and TrackingMode.None, so the collection
        ''' itself does not track changes through a data service context.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PlzOrt As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        ''' <summary>
        ''' Exposes the collection as a plain IEnumerable for the interface, going through the
        ''' public getter so the same initialization step runs.
        ''' </summary>
        Private ReadOnly Property IImplementation_PlzOrt() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.PlzOrt
            Get
                Return Me.PlzOrt
            End Get
        End Property
        Friend ReadOnly Property __PlzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                ' The wrapper is built on first access and reused for the life of this entity.
                If Me.___PlzOrt Is Nothing Then
                    ' The filter compares each Patient's Patient_ZipCode with Me.Id when it is
                    ' evaluated, not when the wrapper is built, so a later Id change alters which
                    ' patients match. With Id = 7, a patient whose Patient_ZipCode is 7 matches,
                    ' and one whose key is Nothing never does.
                    Me.___PlzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)(Me, "PlzOrt", Function() Me._PlzOrt, Function(e) Object.Equals(e.Patient_ZipCode, Me.Id))
                End If
                Return Me.___PlzOrt
            End Get
        End Property
        Private ___PlzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property e_PlzOrt() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                ' Same initialize-then-return pattern as PlzOrt, applied to the second set of
                ' patients linked to this zip code.
                Me.__e_PlzOrt.EnsureValueInitialized()
                Return Me._e_PlzOrt
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient))
                ' Replaces the whole collection and raises only the public event, as the other
                ' collection setters do.
                Me._e_PlzOrt = value
                Me.OnPropertyChanged("e_PlzOrt")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _e_PlzOrt As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Private ReadOnly Property IImplementation_e_PlzOrt() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.e_PlzOrt
            Get
                Return Me.e_PlzOrt
            End Get
        End Property
        Friend ReadOnly Property __e_PlzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                If Me.___e_PlzOrt Is Nothing Then
                    ' Matches on Patient_ZipCode1, a different key from the one PlzOrt uses. One
                    ' patient can therefore appear both here and in PlzOrt if both keys hold this
                    ' Id.
                    Me.___e_PlzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)(Me, "e_PlzOrt", Function() Me._e_PlzOrt, Function(e) Object.Equals(e.Patient_ZipCode1, Me.Id))
                End If
                Return Me.___e_PlzOrt
            End Get
        End Property
        Private ___e_PlzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Ag_PlzOrt() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                ' Initializes the third patient collection through its wrapper before returning
                ' the backing field.
                Me.__Ag_PlzOrt.EnsureValueInitialized()
                Return Me._Ag_PlzOrt
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient))
                Me._Ag_PlzOrt = value
                Me.OnPropertyChanged("Ag_PlzOrt")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Ag_PlzOrt As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Patient)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Private ReadOnly Property IImplementation_Ag_PlzOrt() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Ag_PlzOrt
            Get
                Return Me.Ag_PlzOrt
            End Get
        End Property
        Friend ReadOnly Property __Ag_PlzOrt() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)
            Get
                If Me.___Ag_PlzOrt Is Nothing Then
                    ' Matches on Patient_ZipCode2, the third patient key that refers to this Id.
                    ' For example, a patient with keys 7, 9 and 7 appears in PlzOrt and Ag_PlzOrt
                    ' of zip code 7, and in e_PlzOrt of zip code 9.
                    Me.___Ag_PlzOrt = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)(Me, "Ag_PlzOrt", Function() Me._Ag_PlzOrt, Function(e) Object.Equals(e.Patient_ZipCode2, Me.Id))
                End If
                Return Me.___Ag_PlzOrt
            End Get
        End Property
        Private ___Ag_PlzOrt As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Patient)

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ZipCodeGarant() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Garant)
            Get
                ' Same lazy initialization, here for the Garant entities linked to this zip code.
                Me.__ZipCodeGarant.EnsureValueInitialized()
                Return Me._ZipCodeGarant
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Garant))
                Me._ZipCodeGarant = value
                Me.OnPropertyChanged("ZipCodeGarant")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ZipCodeGarant As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Garant) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Garant)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Private ReadOnly Property IImplementation_ZipCodeGarant() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.ZipCodeGarant
            Get
                Return Me.ZipCodeGarant
            End Get
        End Property
        Friend ReadOnly Property __ZipCodeGarant() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Garant)
            Get
                If Me.___ZipCodeGarant Is Nothing Then
                    ' Garant entities are included when Garant_ZipCode equals this Id at the time
                    ' the filter runs.
                    Me.___ZipCodeGarant = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Garant)(Me, "ZipCodeGarant", Function() Me._ZipCodeGarant, Function(e) Object.Equals(e.Garant_ZipCode, Me.Id))
                End If
                Return Me.___ZipCodeGarant
            End Get
        End Property
        Private ___ZipCodeGarant As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Garant)

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MitarbeiterZipCode() As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Mitarbeiter)
            Get
                ' Same lazy initialization, here for the Mitarbeiter entities linked to this zip
                ' code.
                Me.__MitarbeiterZipCode.EnsureValueInitialized()
                Return Me._MitarbeiterZipCode
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Mitarbeiter))
                Me._MitarbeiterZipCode = value
                Me.OnPropertyChanged("MitarbeiterZipCode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MitarbeiterZipCode As Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Mitarbeiter) = New Global.System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.Mitarbeiter)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        Private ReadOnly Property IImplementation_MitarbeiterZipCode() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation.MitarbeiterZipCode
            Get
                Return Me.MitarbeiterZipCode
            End Get
        End Property
        Friend ReadOnly Property __MitarbeiterZipCode() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Mitarbeiter)
            Get
                If Me.___MitarbeiterZipCode Is Nothing Then
                    ' Mitarbeiter entities are included when Mitarbeiter_ZipCode equals this Id at
                    ' the time the filter runs.
                    Me.___MitarbeiterZipCode = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Mitarbeiter)(Me, "MitarbeiterZipCode", Function() Me._MitarbeiterZipCode, Function(e) Object.Equals(e.Mitarbeiter_ZipCode, Me.Id))
                End If
                Return Me.___MitarbeiterZipCode
            End Get
        End Property
        Private ___MitarbeiterZipCode As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.Mitarbeiter)

        ''' <summary>
        ''' No further documentation available.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' A new event argument is created on each call, with this entity as the sender.
            ' RaiseEvent does nothing when there are no subscribers, and subclasses can override
            ' this method to intercept every notification.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub
    End Class

End Namespace
