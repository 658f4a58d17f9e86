' Holds one client-side LightSwitch entity row of the LaborChildSet entity set: scalar values, a
' row version and a link to a parent Labor. Every scalar setter follows one pattern: skip an equal
' value, store it, signal the change through the inherited ___OnPropertyChanged, then raise the
' public PropertyChanged event. The Labor setter and a lazily built EntityRef keep the Labor
' reference in step with the LaborChild01_Labor01 key and with the parent's child collection.
' Private members implementing DetailsClass.IImplementation forward to the public properties, so
' both access paths share the same checks and notifications.
Option Infer Off
Option Explicit On
Imports System
Imports System.Windows
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.ClientGenerated.Implementation

Namespace Implementation

    ''' <summary>
    ''' The data service client addresses rows of this type by the entity set name and the Id key
    ''' declared here, and DataContract serialization uses the given namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.Data.Services.Common.EntitySetAttribute("LaborChildSet"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    Public Class LaborChildSetItem
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation

#Region "Data Members"

        ''' <summary>
        ''' Gets or sets the Id property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer

        ''' <summary>
        ''' Gets or sets the RowVersion property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()

        ''' <summary>
        ''' Gets or sets the Erfassungscode property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String

        ''' <summary>
        ''' Gets or sets the Laborcode property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Laborcode As String

        ''' <summary>
        ''' Gets or sets the Leistung_D property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_D As String

        ''' <summary>
        ''' Gets or sets the Leistung_F property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_F As String

        ''' <summary>
        ''' Gets or sets the Leistung_I property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_I As String

        ''' <summary>
        ''' Gets or sets the Leistung_E property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_E As String

        ''' <summary>
        ''' Gets or sets the LaborChild01_Labor01 property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LaborChild01_Labor01 As System.Nullable(Of Integer)

        ''' <summary>
        ''' Gets or sets the Labor property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor As Labor

        ''' <summary>
        ''' EntityRef that tracks the Labor reference; it stays Nothing until the __Labor property
        ''' first builds it, so code in this class should reach it through __Labor rather than
        ''' through this field.
        ''' </summary>
        Private ___Labor As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor)

#End Region
#Region "Factory Method"

        ''' <summary>
        ''' Create a new LaborChildSetItem instance.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateLaborChildSetItem(ByVal ID As Integer, ByVal rowVersion As Byte(), ByVal erfassungscode As String, ByVal laborcode As String, ByVal leistung_D As String) As LaborChildSetItem

            ' Values are assigned through the properties, not the fields, so each one passes the
            ' equality check and runs the change hooks; a fresh instance has no PropertyChanged
            ' handlers yet, so the public event is not raised here.
            Dim newItem As New LaborChildSetItem()
            newItem.Id = ID
            newItem.RowVersion = rowVersion
            newItem.Erfassungscode = erfassungscode
            newItem.Laborcode = laborcode
            newItem.Leistung_D = leistung_D

            ' Leistung_F, Leistung_I, Leistung_E and LaborChild01_Labor01 are not set here and
            ' stay Nothing, and Labor stays unassigned until set.
            Return newItem
        End Function

#End Region
#Region "Properties"

        ''' <summary>
        ''' Gets or sets the unique identifier for the entity.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Object.Equals boxes both integers and compares them by value, so assigning 5
                ' over a current Id of 5 returns early without any notification.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the data version of the entity.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion As Byte()
            Get
                If (Not (Me._RowVersion Is Nothing)) Then
                    ' The getter hands out a copy, so changing bytes in a returned array never
                    ' alters the stored version.
                    Return CType(Me._RowVersion.Clone, Byte())
                End If
                Return Nothing
            End Get
            Set(ByVal value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                ' The caller's array itself is stored, not a copy; assigning Nothing over a stored
                ' array compares unequal and so clears it with full notification.
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Erfassungscode property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode As String
            Get
                Return Me._Erfassungscode
            End Get
            Set(ByVal value As String)
                ' Object.Equals compares strings by content and treats two Nothing values as
                ' equal, so reassigning the same text, or Nothing over Nothing, raises no
                ' notification.
                If Object.Equals(Me.Erfassungscode, value) Then
                    Return
                End If
                Me._Erfassungscode = value
                ' The inherited notification runs before the public PropertyChanged event, the
                ' same order every scalar setter in this class uses.
                Me.OnErfassungscodeChanged()
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Laborcode property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Laborcode As String
            Get
                Return Me._Laborcode
            End Get
            Set(ByVal value As String)
                If Object.Equals(Me.Laborcode, value) Then
                    Return
                End If
                Me._Laborcode = value
                Me.OnLaborcodeChanged()
                Me.OnPropertyChanged("Laborcode")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Leistung_D property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_D As String
            Get
                Return Me._Leistung_D
            End Get
            Set(ByVal value As String)
                If Object.Equals(Me.Leistung_D, value) Then
                    Return
                End If
                Me._Leistung_D = value
                Me.OnLeistung_DChanged()
                Me.OnPropertyChanged("Leistung_D")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Leistung_F property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_F As String
            Get
                Return Me._Leistung_F
            End Get
            Set(ByVal value As String)
                If Object.Equals(Me.Leistung_F, value) Then
                    Return
                End If
                Me._Leistung_F = value
                Me.OnLeistung_FChanged()
                Me.OnPropertyChanged("Leistung_F")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Leistung_I property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_I As String
            Get
                Return Me._Leistung_I
            End Get
            Set(ByVal value As String)
                If Object.Equals(Me.Leistung_I, value) Then
                    Return
                End If
                Me._Leistung_I = value
                Me.OnLeistung_IChanged()
                Me.OnPropertyChanged("Leistung_I")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the Leistung_E property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_E As String
            Get
                Return Me._Leistung_E
            End Get
            Set(ByVal value As String)
                If Object.Equals(Me.Leistung_E, value) Then
                    Return
                End If
                Me._Leistung_E = value
                Me.OnLeistung_EChanged()
                Me.OnPropertyChanged("Leistung_E")
            End Set
        End Property


        ''' <summary>
        ''' Gets or sets the LaborChild01_Labor01 property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LaborChild01_Labor01 As System.Nullable(Of Integer)
            Get
                Return Me._LaborChild01_Labor01
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' A Nullable with no value and Nothing compare equal here, so clearing an already
                ' empty key is skipped, as is assigning 3 over 3.
                If Object.Equals(Me.LaborChild01_Labor01, value) Then
                    Return
                End If
                Me._LaborChild01_Labor01 = value
                Me.OnLaborChild01_Labor01Changed()
                Me.OnPropertyChanged("LaborChild01_Labor01")
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the Labor property value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor As Labor
            Get
                ' The EntityRef is told to initialise its value before _Labor is read; it was
                ' given a setter for _Labor, so it is able to fill the field at this point.
                Me.__Labor.EnsureValueInitialized()
                Return Me._Labor
            End Get
            Set(ByVal value As Labor)
                ' Reading through the property rather than the field makes the EntityRef
                ' initialise first, so the comparison sees the resolved parent.
                Dim current As Labor = Me.Labor
                ' This is a reference comparison: assigning the same Labor instance changes
                ' nothing, neither the key nor either parent's collection.
                If (current Is value) Then
                    Return
                End If
                ' The old parent is detached first: the field is cleared and the EntityRef
                ' informed before Me is removed from that parent's LaborChildSetItem collection,
                ' so the child is not left listed under two parents.
                If (Not (current) Is Nothing) Then
                    Me._Labor = Nothing
                    Me.__Labor.OnValueSet()
                    current.LaborChildSetItem.Remove(Me)
                End If
                ' The key is synchronised only when ___Host is set: assigning a Labor whose Id is
                ' 7 sets LaborChild01_Labor01 to 7 and assigning Nothing clears it, while without
                ' a host the key keeps its old value.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        Me.LaborChild01_Labor01 = value.Id
                    Else
                        Me.LaborChild01_Labor01 = Nothing
                    End If
                End If
                ' Storing the new parent, informing the EntityRef, then adding Me to the parent's
                ' __LaborChildSetItem collection mirrors the detach step above.
                Me._Labor = value
                Me.__Labor.OnValueSet()
                If (Not (value) Is Nothing) Then
                    value.__LaborChildSetItem.Add(Me)
                End If
                ' Labor is announced on both channels here; when the key also changed, the
                ' inherited channel has already received Labor once from
                ' OnLaborChild01_Labor01Changed.
                Me.___OnPropertyChanged("Labor")
                Me.OnPropertyChanged("Labor")
            End Set
        End Property

        ''' <summary>
        ''' Builds the EntityRef on first use, passing this entity, the property name Labor, the key
        ''' it depends on, a match test and a getter and setter for _Labor.
        ''' </summary>
        Private ReadOnly Property __Labor As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor)
            Get
                If (Me.___Labor Is Nothing) Then
                    ' The match test boxes both sides, so a key of 7 matches a Labor with Id 7,
                    ' while a key with no value boxes to Nothing and matches no Labor.
                    Me.___Labor = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor)( _
                        Me, _
                        "Labor", _
                        New String() {"LaborChild01_Labor01"}, _
                        Function(e As Labor) Object.Equals(e.Id, Me.LaborChild01_Labor01), _
                        Function() Me._Labor, _
                        Sub(e As Labor) Me._Labor = e)
                End If
                Return Me.___Labor
            End Get
        End Property

#End Region
#Region "Partial Methods"

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)

            ' PropertyChangedEvent is the event's hidden backing delegate; it is Nothing while no
            ' handler is attached, and in that case no event arguments are created.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub

        ''' <summary>
        ''' Announces Labor as well as the key because the EntityRef's match test reads this key;
        ''' moving the key from 3 to 4 means a Labor with Id 3 no longer matches.
        ''' </summary>
        Private Sub OnLaborChild01_Labor01Changed()
            Me.___OnPropertyChanged("LaborChild01_Labor01")
            Me.___OnPropertyChanged("Labor")
        End Sub

#End Region
#Region "Interface Implementations"

        ''' <summary>
        ''' Raised by OnPropertyChanged after each real change; handlers receive the public property
        ''' name, such as Labor or Leistung_D.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        'Implementation of LaborChildSetItem.DetailsClass.IImplementation
        '----------------------------------------------------------------
        Private Property Id1 As Integer Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Id
            Get
                ' Interface reads and writes go through the public Id property, so the equality
                ' check and both notifications apply to them as well.
                Return Me.Id
            End Get
            Set(ByVal value As Integer)
                Me.Id = value
            End Set
        End Property
        ''' <summary>
        ''' Called from the Id setter after the field changes; it forwards to the inherited
        ''' ___OnPropertyChanged and does not raise the PropertyChanged event.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        Private Property RowVersion1 As Byte() Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.RowVersion
            Get
                ' Goes through the public getter, so interface callers also receive a copy and
                ' cannot change the stored bytes through it.
                Return Me.RowVersion
            End Get
            Set(ByVal value As Byte())
                Me.RowVersion = value
            End Set
        End Property
        ''' <summary>
        ''' Like the other private On…Changed hooks, this runs only after the setter has stored a
        ''' value that differs from the old one.
        ''' </summary>
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        Private Property Erfassungscode1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set(ByVal value As String)
                Me.Erfassungscode = value
            End Set
        End Property
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
        Private Property Laborcode1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Laborcode
            Get
                Return Me.Laborcode
            End Get
            Set(ByVal value As String)
                Me.Laborcode = value
            End Set
        End Property
        Private Sub OnLaborcodeChanged()
            Me.___OnPropertyChanged("Laborcode")
        End Sub
        Private Property Leistung_D1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set(ByVal value As String)
                Me.Leistung_D = value
            End Set
        End Property
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub
        Private Property Leistung_F1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set(ByVal value As String)
                Me.Leistung_F = value
            End Set
        End Property
        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub
        Private Property Leistung_I1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set(ByVal value As String)
                Me.Leistung_I = value
            End Set
        End Property
        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub
        Private Property Leistung_E1 As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set(ByVal value As String)
                Me.Leistung_E = value
            End Set
        End Property
        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub
        Private Property Labor1 As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Labor
            Get
                ' Goes through the public Labor getter, so the EntityRef initialises before the
                ' parent is returned.
                Return Me.Labor
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' CType throws InvalidCastException when the value is some other
                ' IEntityImplementation; Nothing converts to Nothing and detaches the current
                ' parent through the Labor setter.
                Me.Labor = CType(value, Labor)
            End Set
        End Property

#End Region
    End Class

End Namespace
