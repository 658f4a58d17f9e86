' Client-side entity for one row of the TarifChildSet entity set. Its scalar properties share one
' setter pattern: an unchanged value does nothing, and a changed value runs the matching private
' On…Changed hook (which calls the inherited ___OnPropertyChanged) before the public
' PropertyChanged event is raised. The TarifID navigation is kept in step with three things: the
' nullable foreign key TarifChild01_Tarif01, the parent's child collection, and a lazily built
' EntityRef that resolves the parent from that key. The private DetailsClass.IImplementation
' members forward to the public properties, so callers using that interface get the same guards
' and notifications.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal

Namespace Implementation

    ''' <summary>
    ''' The data contract namespace, the entity set name "TarifChildSet" and the key property Id
    ''' declared here are what the data service client uses to map this class to the service's
    ''' entity.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")> _
    <System.Data.Services.Common.EntitySetAttribute("TarifChildSet")> _
    <System.Data.Services.Common.DataServiceKeyAttribute("Id")> _
    Public Class TarifChildSetItem
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements ComponentModel.INotifyPropertyChanged
        Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateTarifChildSetItem(ID As Integer, rowVersion As Byte(), erfassungscode As String, tarifcode As String, leistung_D As String, typ As String) As TarifChildSetItem
            ' Only the six required values are set; Leistung_F, Leistung_I, Leistung_E, the
            ' foreign key and TarifID keep their defaults. Each assignment goes through its
            ' property setter, so hooks only run for values that differ from the defaults; for
            ' example, an ID of 0 equals the initial 0 and raises nothing.
            Dim tarifChildSetItem As New TarifChildSetItem()
            tarifChildSetItem.Id = ID
            tarifChildSetItem.RowVersion = rowVersion
            tarifChildSetItem.Erfassungscode = erfassungscode
            tarifChildSetItem.Tarifcode = tarifcode
            tarifChildSetItem.Leistung_D = leistung_D
            tarifChildSetItem.Typ = typ
            Return tarifChildSetItem
        End Function


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Object.Equals compares the boxed values, so assigning the current value, e.g. 5
                ' over 5, skips both the hook and the event.
                If Object.Equals(Me.Id, value) = False Then
                    Me._Id = value
                    Me.OnIdChanged()
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Id As Integer


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property RowVersion() As Byte()
            Get
                ' The getter hands out a clone, so a caller who edits the returned array does not
                ' alter the stored version. The setter keeps the array it is given without copying
                ' it.
                If _RowVersion Is Nothing Then Return Nothing Else Return CType(_RowVersion.Clone(), Byte())
            End Get
            Set(value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = False Then
                    Me._RowVersion = value
                    Me.OnRowVersionChanged()
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RowVersion As Byte()


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Erfassungscode() As String
            Get
                Return _Erfassungscode
            End Get
            Set(value As String)
                If Object.Equals(Me.Erfassungscode, value) = False Then
                    Me._Erfassungscode = value
                    Me.OnErfassungscodeChanged()
                    Me.OnPropertyChanged("Erfassungscode")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Erfassungscode As String


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Tarifcode() As String
            Get
                Return _Tarifcode
            End Get
            Set(value As String)
                If Object.Equals(Me.Tarifcode, value) = False Then
                    Me._Tarifcode = value
                    Me.OnTarifcodeChanged()
                    Me.OnPropertyChanged("Tarifcode")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tarifcode As String


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Leistung_D() As String
            Get
                Return _Leistung_D
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_D, value) = False Then
                    Me._Leistung_D = value
                    Me.OnLeistung_DChanged()
                    Me.OnPropertyChanged("Leistung_D")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Leistung_D As String


        ''' <summary>
        ''' Leistung_F, like Leistung_I and Leistung_E below, is not set by CreateTarifChildSetItem
        ''' and stays Nothing until it is assigned.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Leistung_F() As String
            Get
                Return _Leistung_F
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_F, value) = False Then
                    Me._Leistung_F = value
                    Me.OnLeistung_FChanged()
                    Me.OnPropertyChanged("Leistung_F")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Leistung_F As String


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Leistung_I() As String
            Get
                Return _Leistung_I
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_I, value) = False Then
                    Me._Leistung_I = value
                    Me.OnLeistung_IChanged()
                    Me.OnPropertyChanged("Leistung_I")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Leistung_I As String


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Leistung_E() As String
            Get
                Return _Leistung_E
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_E, value) = False Then
                    Me._Leistung_E = value
                    Me.OnLeistung_EChanged()
                    Me.OnPropertyChanged("Leistung_E")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Leistung_E As String


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Typ() As String
            Get
                Return _Typ
            End Get
            Set(value As String)
                If Object.Equals(Me.Typ, value) = False Then
                    Me._Typ = value
                    Me.OnTypChanged()
                    Me.OnPropertyChanged("Typ")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Typ As String


        ''' <summary>
        ''' This nullable key is what the EntityRef matches against a parent's Id. Assigning it
        ''' directly does not change _TarifID or any parent collection. It does, through
        ''' OnTarifChild01_Tarif01Changed, announce TarifID as changed too. Assigning Nothing over
        ''' Nothing counts as equal and raises nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property TarifChild01_Tarif01() As System.Nullable(Of Integer)
            Get
                Return _TarifChild01_Tarif01
            End Get
            Set(value As System.Nullable(Of Integer))
                If Object.Equals(Me.TarifChild01_Tarif01, value) = False Then
                    Me._TarifChild01_Tarif01 = value
                    Me.OnTarifChild01_Tarif01Changed()
                    Me.OnPropertyChanged("TarifChild01_Tarif01")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _TarifChild01_Tarif01 As System.Nullable(Of Integer)


        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property TarifID() As TarifSetItem
            Get
                ' This runs before every read, so _TarifID is returned only after the EntityRef
                ' has been asked to initialize it.
                Me.__TarifID.EnsureValueInitialized()
                Return _TarifID
            End Get
            Set(value As TarifSetItem)
                ' The old value is read through the property, not the field, so it has been
                ' initialized. The check is reference identity: assigning the same parent instance
                ' again returns without any notification.
                Dim oldValue As TarifSetItem = Me.TarifID

                If oldValue Is value Then
                    Return
                End If

                ' Detach from the previous parent first. The field is cleared and the EntityRef is
                ' told before this item is removed from that parent's TarifChildSetItem
                ' collection.
                If oldValue IsNot Nothing Then
                    Me._TarifID = Nothing
                    Me.__TarifID.OnValueSet()
                    oldValue.TarifChildSetItem.Remove(Me)
                End If

                ' The foreign key follows the new parent only while ___Host is set; otherwise the
                ' key keeps its old value. For example, a parent whose Id is 7 sets
                ' TarifChild01_Tarif01 to 7, and Nothing sets it to Nothing. Either way the key
                ' setter's own notifications fire here, before _TarifID is stored.
                If Not Me.___Host Is Nothing Then
                    If value IsNot Nothing Then
                        Me.TarifChild01_Tarif01 = value.Id
                    Else
                        Me.TarifChild01_Tarif01 = Nothing
                    End If
                End If
                ' The new parent is stored and the EntityRef notified before this item is added
                ' through the parent's __TarifChildSetItem member. Passing Nothing leaves the item
                ' with no parent and no collection membership.
                Me._TarifID = value
                Me.__TarifID.OnValueSet()
                If value IsNot Nothing Then
                    value.__TarifChildSetItem.Add(Me)
                End If

                ' Both notifications are raised once, after all bookkeeping, whichever branches
                ' above ran.
                Me.___OnPropertyChanged("TarifID")
                Me.OnPropertyChanged("TarifID")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _TarifID As TarifSetItem

        ''' <summary>
        ''' Raised by OnPropertyChanged for every accepted change. In VB, RaiseEvent with no
        ''' subscribers does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can intercept every public change notification. This is
        ''' the last step of each setter, after the internal hook.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Overloads Sub OnPropertyChanged([property] As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub


        ''' <summary>
        ''' Since TarifID is resolved from this key, a key change is also reported as a TarifID
        ''' change, but only on the internal ___OnPropertyChanged channel, not on the public event.
        ''' </summary>
        Private Sub OnTarifChild01_Tarif01Changed()
            Me.___OnPropertyChanged("TarifChild01_Tarif01")
            Me.___OnPropertyChanged("TarifID")
        End Sub

        ''' <summary>
        ''' These explicit implementations are private and reachable only through
        ''' DetailsClass.IImplementation. Each forwards to its public property, so the change check
        ''' and both notifications still apply.
        ''' </summary>
        Private Property DetailsClass_IImplementation_Id() As Integer Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value as Integer)
                Me.Id = value
            End Set
        End Property

        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        ''' <summary>
        ''' The getter returns the public property's clone, not the stored array itself.
        ''' </summary>
        Private Property DetailsClass_IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value as Byte())
                Me.RowVersion = value
            End Set
        End Property

        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        Private Property DetailsClass_IImplementation_Erfassungscode() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set(value as String)
                Me.Erfassungscode = value
            End Set
        End Property

        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub

        Private Property DetailsClass_IImplementation_Tarifcode() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set(value as String)
                Me.Tarifcode = value
            End Set
        End Property

        Private Sub OnTarifcodeChanged()
            Me.___OnPropertyChanged("Tarifcode")
        End Sub

        Private Property DetailsClass_IImplementation_Leistung_D() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set(value as String)
                Me.Leistung_D = value
            End Set
        End Property

        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub

        Private Property DetailsClass_IImplementation_Leistung_F() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set(value as String)
                Me.Leistung_F = value
            End Set
        End Property

        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub

        Private Property DetailsClass_IImplementation_Leistung_I() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set(value as String)
                Me.Leistung_I = value
            End Set
        End Property

        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub

        Private Property DetailsClass_IImplementation_Leistung_E() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set(value as String)
                Me.Leistung_E = value
            End Set
        End Property

        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub

        Private Property DetailsClass_IImplementation_Typ() As String Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Typ
            Get
                Return Me.Typ
            End Get
            Set(value as String)
                Me.Typ = value
            End Set
        End Property

        Private Sub OnTypChanged()
            Me.___OnPropertyChanged("Typ")
        End Sub

        ''' <summary>
        ''' The interface works with IEntityImplementation, so the setter casts to TarifSetItem.
        ''' Nothing passes through as Nothing, while any other implementing type makes CType throw
        ''' InvalidCastException.
        ''' </summary>
        Private Property DetailsClass_IImplementation_TarifID() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.TarifID
            Get
                Return Me.TarifID
            End Get
            Set(value as Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.TarifID = CType(value,TarifSetItem)
            End Set
        End Property

#Region "Relationships"

        ''' <summary>
        ''' Built on first access and cached in ___TarifID. The arguments are the owning entity, the
        ''' name "TarifID" and the dependent key name TarifChild01_Tarif01. Then come a predicate
        ''' that accepts a candidate whose Id equals the current key, plus getter and setter lambdas
        ''' over _TarifID. The predicate uses Object.Equals, so a key of Nothing matches no parent's
        ''' integer Id.
        ''' </summary>
        Private ReadOnly Property __TarifID() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of TarifSetItem)
            Get
                If Me.___TarifID Is Nothing Then
                    Me.___TarifID = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of TarifSetItem)(Me, "TarifID", New String() { "TarifChild01_Tarif01" }, Function(e) (Object.Equals(e.Id, Me.TarifChild01_Tarif01)), Function() Me._TarifID, Sub(e) Me._TarifID = e)
                End If
                Return ___TarifID
            End Get
        End Property
        ''' <summary>
        ''' Stays Nothing until __TarifID is first read, which happens on the first get or set of
        ''' TarifID.
        ''' </summary>
        Private ___TarifID As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of TarifSetItem)

#End Region

    End Class

End Namespace
