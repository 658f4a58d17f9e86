' Defines a client-side entity holding an Id, a RowVersion, Prozent, Gültig_Ab, Gültig_bis, Code,
' Bezeichnung and an integer key that links it to one MWST object. Every property setter follows
' the same path: it skips values equal to the current one, stores the backing field, hands the
' name to the base class's ___OnPropertyChanged, and then raises this class's own PropertyChanged
' event. The MWSTDetailCollection reference and the MWST_MWSTDetail key are kept in step with each
' other and with the inverse collection on the MWST object. The IImplementation members only
' forward to the public properties, so both routes share the same fields and notifications.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Client
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Threading


Namespace Implementation
''' <summary>
''' Adds INotifyPropertyChanged and the IImplementation contract on top of EntityBase, whose
''' ___OnPropertyChanged and ___Host members the setters below rely on.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("MWSTDetailSet"),  _
 Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>  _
Public Class MWSTDetail
    Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MWSTDetail object.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateMWSTDetail(ID As Integer, rowVersion As Byte(), prozent As Decimal, gültig_Ab As Date, gültig_bis As Date, code As String, bezeichnung As String, mWST_MWSTDetail As Integer) As MWSTDetail
        ' Each value is assigned through its property, so the setters' equality checks run against
        ' the new object's defaults. For example, an ID of 0 or a code of Nothing matches the
        ' default and raises no notification, while any other value raises both. Only the key is
        ' set here; the MWSTDetailCollection reference is left for the entity reference to resolve
        ' later.
        Dim newDetail As New MWSTDetail()
        newDetail.Id = ID
        newDetail.RowVersion = rowVersion
        newDetail.Prozent = prozent
        newDetail.Gültig_Ab = gültig_Ab
        newDetail.Gültig_bis = gültig_bis
        newDetail.Code = code
        newDetail.Bezeichnung = bezeichnung
        newDetail.MWST_MWSTDetail = mWST_MWSTDetail
        Return newDetail
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Id in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set(ByVal value As Integer)
            ' Object.Equals boxes both integers and compares their values, so assigning the
            ' current Id again returns before any notification is raised.
            If Object.Equals(Me.Id, value) Then
                Return
            End If
            ' The field is written before either notification, so handlers that read Id already
            ' see the new value.
            Me._Id = value
            OnIdChanged()
            OnPropertyChanged("Id")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Id As Integer

    ''' <summary>
    ''' Sends the name to the base class first; the PropertyChanged event in the setter follows
    ''' afterward.
    ''' </summary>
    Private Sub OnIdChanged()
        Me.___OnPropertyChanged("Id")
    End Sub

    ''' <summary>
    ''' There are no comments for RowVersion in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property RowVersion() As Byte()
        Get
            If (_RowVersion Is Nothing) Then
                Return Nothing
            Else
                ' Callers receive a copy of the array, so changing its bytes cannot alter the
                ' stored version without going through the setter.
                Return CType(_RowVersion.Clone, Byte())
            End If
        End Get
        Set(ByVal value As Byte())
            ' The comparison is by content, so an array equal to the stored version is not
            ' treated as a change.
            If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                Return
            End If
            Me._RowVersion = value
            OnRowVersionChanged()
            OnPropertyChanged("RowVersion")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _RowVersion As Byte()

    Private Sub OnRowVersionChanged()
        Me.___OnPropertyChanged("RowVersion")
    End Sub

    ''' <summary>
    ''' There are no comments for Prozent in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Prozent() As Decimal
        Get
            Return Me._Prozent
        End Get
        Set(ByVal value As Decimal)
            ' Decimal equality ignores trailing zeros, so changing 7.5 to 7.50 counts as equal and
            ' raises nothing, even though the stored scale stays as it was.
            If Object.Equals(Me.Prozent, value) Then
                Return
            End If
            Me._Prozent = value
            OnProzentChanged()
            OnPropertyChanged("Prozent")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Prozent As Decimal

    Private Sub OnProzentChanged()
        Me.___OnPropertyChanged("Prozent")
    End Sub

    ''' <summary>
    ''' There are no comments for Gültig_Ab in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Gültig_Ab() As Date
        Get
            Return Me._Gültig_Ab
        End Get
        Set(ByVal value As Date)
            ' Date values are compared down to the tick, so a value that differs only in its time
            ' part still counts as a change.
            If Object.Equals(Me.Gültig_Ab, value) Then
                Return
            End If
            Me._Gültig_Ab = value
            OnGültig_AbChanged()
            OnPropertyChanged("Gültig_Ab")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Gültig_Ab As Date

    Private Sub OnGültig_AbChanged()
        Me.___OnPropertyChanged("Gültig_Ab")
    End Sub

    ''' <summary>
    ''' There are no comments for Gültig_bis in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Gültig_bis() As Date
        Get
            Return Me._Gültig_bis
        End Get
        Set(ByVal value As Date)
            If Object.Equals(Me.Gültig_bis, value) Then
                Return
            End If
            Me._Gültig_bis = value
            OnGültig_bisChanged()
            OnPropertyChanged("Gültig_bis")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Gültig_bis As Date

    Private Sub OnGültig_bisChanged()
        Me.___OnPropertyChanged("Gültig_bis")
    End Sub

    ''' <summary>
    ''' There are no comments for Code in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(ByVal value As String)
            ' String comparison here is case-sensitive, so replacing "A" with "a" stores the new
            ' value and raises both notifications.
            If Object.Equals(Me.Code, value) Then
                Return
            End If
            Me._Code = value
            OnCodeChanged()
            OnPropertyChanged("Code")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Code As String

    Private Sub OnCodeChanged()
        Me.___OnPropertyChanged("Code")
    End Sub

    ''' <summary>
    ''' There are no comments for Bezeichnung in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Bezeichnung() As String
        Get
            Return Me._Bezeichnung
        End Get
        Set(ByVal value As String)
            If Object.Equals(Me.Bezeichnung, value) Then
                Return
            End If
            Me._Bezeichnung = value
            OnBezeichnungChanged()
            OnPropertyChanged("Bezeichnung")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Bezeichnung As String

    Private Sub OnBezeichnungChanged()
        Me.___OnPropertyChanged("Bezeichnung")
    End Sub

    ''' <summary>
    ''' There are no comments for ApplicationData_MWSTDetailCollection_MWST_MWSTDetail in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MWST_MWSTDetail() As Integer
        Get
            Return Me._MWST_MWSTDetail
        End Get
        Set(ByVal value As Integer)
            ' A change to this key also affects which MWST object the navigation property resolves
            ' to, as OnMWST_MWSTDetailChanged reflects.
            If Object.Equals(Me.MWST_MWSTDetail, value) Then
                Return
            End If
            Me._MWST_MWSTDetail = value
            OnMWST_MWSTDetailChanged()
            OnPropertyChanged("MWST_MWSTDetail")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MWST_MWSTDetail As Integer

    ''' <summary>
    ''' Raises a notification for MWSTDetailCollection as well, because the reference is matched by
    ''' this key. Listeners therefore learn that the navigation may have changed even when only the
    ''' integer was set.
    ''' </summary>
    Private Sub OnMWST_MWSTDetailChanged()
        Me.___OnPropertyChanged("MWST_MWSTDetail")
        Me.___OnPropertyChanged("MWSTDetailCollection")
    End Sub

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for ApplicationData_MWSTDetailCollection_MWST in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MWSTDetailCollection() As MWST
        Get
            ' Initialisation goes through the lazily created entity reference before the backing
            ' field is read, so the getter and setter both see the same state.
            __MWSTDetailCollection.EnsureValueInitialized()

            Return Me._MWSTDetailCollection
        End Get
        Set(value As MWST)
            ' The old value is read through the getter, not the field, so that it is initialised
            ' the same way a caller would see it.
            Dim oldValue As MWST = Me.MWSTDetailCollection
            ' Reference identity is used, so assigning the same MWST instance again leaves the
            ' key, the inverse collections and the events untouched.
            If (oldValue Is value) Then
                Return
            End If

            ' The old link is cleared and reported to the entity reference before this object
            ' leaves the old MWST's MWSTDetail collection.
            If (oldValue IsNot Nothing) Then
                Me._MWSTDetailCollection = Nothing
                Me.__MWSTDetailCollection.OnValueSet()

                ' Remove this object from the inverse property
                oldValue.MWSTDetail.Remove(Me)
            End If

            ' The key is synchronised only when ___Host is set; without a host the key keeps its
            ' old value. For example, with a host, assigning a MWST whose Id is 5 while the key is
            ' 3 sets the key to 5, and assigning Nothing sets it to 0. The key setter's own
            ' notifications fire here, before the new reference is stored.
            If (Not Global.System.Object.Equals(Me.___Host, Nothing)) Then
                If (Not Global.System.Object.Equals(value, Nothing)) Then
                    Me.MWST_MWSTDetail = value.Id
                Else
                    Me.MWST_MWSTDetail = 0
                End If
            End If

            ' Stored and reported to the entity reference only after the key update, so the key
            ' and the field agree again from this point on.
            Me._MWSTDetailCollection = value
            Me.__MWSTDetailCollection.OnValueSet()

            ' Set the inverse Collection property
            If (Not Global.System.Object.Equals(value, Nothing)) Then
                ' Adds this object through the new MWST's __MWSTDetail member, while the removal
                ' above goes through the public MWSTDetail member.
                value.__MWSTDetail.Add(Me)
            End If

            ' The base notification comes before the public event, matching the order used by the
            ' primitive setters.
            ___OnPropertyChanged("MWSTDetailCollection")
            OnPropertyChanged("MWSTDetailCollection")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MWSTDetailCollection As MWST

    ''' <summary>
    ''' Creates the entity reference on first access and reuses it afterward.
    ''' </summary>
    Private ReadOnly Property __MWSTDetailCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
        Get
            If (Me.___MWSTDetailCollection Is Nothing) Then
                ' The reference receives its owner, its property name, the key property it depends
                ' on, a match function and accessors to the backing field. The match function
                ' reads MWST_MWSTDetail each time it runs, so it always compares against the
                ' current key rather than the key at creation time.
                Me.___MWSTDetailCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)( _
                    Me, _
                    "MWSTDetailCollection", _
                    New String() {"MWST_MWSTDetail"}, _
                    Function(e As MWST) Global.System.Object.Equals(e.Id, Me.MWST_MWSTDetail), _
                    Function() Me._MWSTDetailCollection, _
                    Sub(e As MWST) Me._MWSTDetailCollection = e)
            End If
            Return Me.___MWSTDetailCollection
        End Get
    End Property
    Private ___MWSTDetailCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)

#End Region
    ''' <summary>
    ''' Raised only from OnPropertyChanged, after the base class has been notified of the same name.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can change how the public event is raised. RaiseEvent does
    ''' nothing when no handler is attached.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub

#Region "IImplementation Members"

    ''' <summary>
    ''' Each IImplementation member forwards to its public property, so equality checks, RowVersion
    ''' copying and notifications apply on this route as well.
    ''' </summary>
    Private Property IId As Integer Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set(value As Integer)
            Me.Id = value
        End Set
    End Property

    Private Property IRowVersion As Byte() Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(value As Byte())
            Me.RowVersion = value
        End Set
    End Property

    Private Property IProzent As Decimal Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Prozent
        Get
            Return Me.Prozent
        End Get
        Set(value As Decimal)
            Me.Prozent = value
        End Set
    End Property

    Private Property IGültig_Ab As Date Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Gültig_Ab
        Get
            Return Me.Gültig_Ab
        End Get
        Set(value As Date)
            Me.Gültig_Ab = value
        End Set
    End Property

    Private Property IGültig_bis As Date Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Gültig_bis
        Get
            Return Me.Gültig_bis
        End Get
        Set(value As Date)
            Me.Gültig_bis = value
        End Set
    End Property

    Private Property ICode As String Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Code
        Get
            Return Me.Code
        End Get
        Set(value As String)
            Me.Code = value
        End Set
    End Property

    Private Property IBezeichnung As String Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(value As String)
            Me.Bezeichnung = value
        End Set
    End Property

    Private Property IMWSTDetailCollection As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.MWSTDetailCollection
        Get
            Return Me.MWSTDetailCollection
        End Get
        Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' A value of any other IEntityImplementation type fails the CType conversion with an
            ' InvalidCastException, while Nothing passes through and clears the link.
            Me.MWSTDetailCollection = CType(value, MWST)
        End Set
    End Property

#End Region
End Class
End Namespace
