' Implements the client-side entity for a ModusLaborChild record, which holds a key, a row
' version, a decimal Tp_Wert, a date Tp_Datum, the integer key of its parent ModusLabor, and a
' reference to that parent. Each scalar setter returns early when the value is equal, stores the
' field, calls a private On…Changed hook that notifies the framework through ___OnPropertyChanged,
' and then raises the standard PropertyChanged event. The key ModusLaborChild_ModusLabor and the
' navigation property ModusLabor are tied together. Setting ModusLabor writes the key when a host
' is attached and moves this entity between the parents' child collections, while a lazily built
' EntityRef finds the parent whose Id matches the key. The private IImplementation properties
' forward to the public ones, so writes from the details class pass through the same checks and
' notifications.
Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Runtime.Serialization

Namespace Implementation

    #Region "ModusLaborChild"

    ''' <summary>
    ''' Code generated entity implementation for LightSwitchApplication.ModusLaborChild
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    <DataServiceKey("Id")> _
    <EntitySetAttribute("ModusLaborChildSet")> _
    <DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")> _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Class ModusLaborChild
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation
        
        ''' <summary>
        ''' Creates a new instance of the <see cref="ModusLaborChild"/> entity.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Creates a new instance of the <see cref="ModusLaborChild"/> entity.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateModusLaborChild(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal tp_Wert As Decimal, ByVal tp_Datum As Date, ByVal modusLaborChild_ModusLabor As Integer) As ModusLaborChild
            ' Values are assigned through the public setters, so each one can raise notifications.
            ' A fresh instance starts at default values, so an argument equal to the default is
            ' skipped: for example, an ID of 0, or a Nothing rowVersion (Nothing equals Nothing
            ' structurally), raises no event.
            Dim newEntity As New ModusLaborChild()
            newEntity.Id = ID
            newEntity.RowVersion = rowVersion
            newEntity.Tp_Wert = tp_Wert
            newEntity.Tp_Datum = tp_Datum
            newEntity.ModusLaborChild_ModusLabor = modusLaborChild_ModusLabor
            
            Return newEntity
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Id As Integer
        ''' <summary>
        ''' Id Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [Id]() As Integer
            Get
                Return _Id
            End Get
            Set
                ' Object.Equals compares the boxed values. Setting Id to 5 twice therefore stores
                ' the value and raises the notifications only on the first call.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                ' The field is written before the hooks run, so any handler that reads Id during
                ' the notification sees the new value.
                _Id = value
                OnIdChanged()
                OnPropertyChanged("Id")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RowVersion() As Byte
        ''' <summary>
        ''' RowVersion Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [RowVersion]() As Byte()
            Get
                If _RowVersion IsNot Nothing Then
                    ' The getter returns a copy of the array, so callers cannot change the stored
                    ' bytes through it. Each read allocates a new array.
                    Return CType(_RowVersion.Clone(), Byte())
                End If
                Return Nothing
            End Get
            Set
                ' The comparison uses array contents, because Me.RowVersion returns a fresh clone
                ' that is never the same reference as value. For example, storing {1, 2} and then
                ' assigning a new {1, 2} array is treated as no change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                _RowVersion = value
                OnRowVersionChanged()
                OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tp_Wert As Decimal
        ''' <summary>
        ''' Tp_Wert Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [Tp_Wert]() As Decimal
            Get
                Return _Tp_Wert
            End Get
            Set
                If Object.Equals(Me.Tp_Wert, value) Then
                    Return
                End If
                _Tp_Wert = value
                OnTp_WertChanged()
                OnPropertyChanged("Tp_Wert")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Tp_Datum As Date
        ''' <summary>
        ''' Tp_Datum Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [Tp_Datum]() As Date
            Get
                Return _Tp_Datum
            End Get
            Set
                ' Object.Equals on Date compares the underlying tick count, so two dates at the
                ' same instant count as equal and no event is raised.
                If Object.Equals(Me.Tp_Datum, value) Then
                    Return
                End If
                _Tp_Datum = value
                OnTp_DatumChanged()
                OnPropertyChanged("Tp_Datum")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ModusLaborChild_ModusLabor As Integer
        ''' <summary>
        ''' ModusLaborChild_ModusLabor Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [ModusLaborChild_ModusLabor]() As Integer
            Get
                Return _ModusLaborChild_ModusLabor
            End Get
            Set
                If Object.Equals(Me.ModusLaborChild_ModusLabor, value) Then
                    Return
                End If
                _ModusLaborChild_ModusLabor = value
                ' The relationship hook runs before the public event. It flags the navigation
                ' property ModusLabor as well, because the parent this entity points to depends on
                ' this key.
                OnModusLaborChild_ModusLaborChanged()
                OnPropertyChanged("ModusLaborChild_ModusLabor")
            End Set
        End Property
        
        #Region "ModusLaborChild_ModusLabor"
    
        ''' <summary>
        ''' ModusLaborChild_ModusLabor Property Change Notification
        ''' </summary>
        Private Sub OnModusLaborChild_ModusLaborChanged()
            ' mark Relationship as changed
            Me.___OnPropertyChanged("ModusLaborChild_ModusLabor")
            ' mark Relationship Target as changed
            Me.___OnPropertyChanged("ModusLabor")
        End Sub
        #End Region
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ModusLabor As ModusLabor
        ''' <summary>
        ''' ModusLabor Property Value
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property [ModusLabor]() As ModusLabor
            Get
                ' The EntityRef was built with a setter lambda over _ModusLabor, so
                ' EnsureValueInitialized is called before the field is read and returned.
                Me.__ModusLabor.EnsureValueInitialized()
        
                Return _ModusLabor
            End Get
            Set
                ' The old value is read through the getter rather than the field, so the EntityRef
                ' is initialized before the comparison.
                Dim oldValue = Me.ModusLabor
        
                ' The check uses reference identity, not value equality. Assigning the same parent
                ' instance again changes nothing and raises no events.
                If Object.ReferenceEquals(oldValue, value) Then
                    Return
                End If
        
                ' Detaching from the old parent follows a fixed order: clear the field, tell the
                ' EntityRef, then remove this entity from the old parent's
                ' ModusLaborChildCollection.
                If oldValue IsNot Nothing Then
                    _ModusLabor = Nothing
                    Me.__ModusLabor.OnValueSet()
                    oldValue.ModusLaborChildCollection.Remove(Me)
                End If
                ' The foreign key is written only while ___Host is set; otherwise only the
                ' reference changes. A parent with Id 7 sets the key to 7, and Nothing sets it to
                ' 0. Either write goes through the key's setter, which also marks ModusLabor as
                ' changed.
                If Me.___Host IsNot Nothing Then
                    If value IsNot Nothing Then
                        Me.ModusLaborChild_ModusLabor = value.Id
                    Else
                        Me.ModusLaborChild_ModusLabor = CType(Nothing, Integer)
                    End If
                End If
        
                ' Attaching mirrors detaching. The field is stored first, the EntityRef is
                ' notified, and then this entity is added through the parent's
                ' __ModusLaborChildCollection.
                _ModusLabor = value
                Me.__ModusLabor.OnValueSet()
                If value IsNot Nothing Then
                    value.__ModusLaborChildCollection.Add(Me)
                End If
                ' The framework notification and the INotifyPropertyChanged event are both raised,
                ' matching the order used by the scalar setters.
                Me.___OnPropertyChanged("ModusLabor")
                OnPropertyChanged("ModusLabor")
            End Set
        End Property
        
        #Region "INotifyPropertyChanged Implementation"
    
        ''' <summary>
        ''' PropertyChanged event.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property change notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the event's backing delegate. When there are no subscribers
            ' it is Nothing, and no event arguments are created.
            If PropertyChangedEvent IsNot Nothing Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        #End Region
        
        #Region "DetailsClass Interface - LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation"
    
        ''' <summary>
        ''' Id Property Value
        ''' </summary>
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Id
            Get
                ' The interface members forward through MyClass to the public properties. Writes
                ' from the details class therefore get the same equality check and the same pair
                ' of notifications.
                Return MyClass.Id
            End Get
            Set
                MyClass.Id = value
            End Set
        End Property
        
        #Region "Id"
    
        ''' <summary>
        ''' Id Property Change Notification
        ''' </summary>
        Private Sub OnIdChanged()
            ' This hook notifies only the framework. The public PropertyChanged event for Id is
            ' raised separately by the setter, right after this call.
            Me.___OnPropertyChanged("Id")
        End Sub
        #End Region
        
        ''' <summary>
        ''' RowVersion Property Value
        ''' </summary>
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.RowVersion
            Get
                Return MyClass.RowVersion
            End Get
            Set
                MyClass.RowVersion = value
            End Set
        End Property
        
        #Region "RowVersion"
    
        ''' <summary>
        ''' RowVersion Property Change Notification
        ''' </summary>
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        #End Region
        
        ''' <summary>
        ''' Tp_Wert Property Value
        ''' </summary>
        Private Property IImplementation_Tp_Wert() As Decimal Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Tp_Wert
            Get
                Return MyClass.Tp_Wert
            End Get
            Set
                MyClass.Tp_Wert = value
            End Set
        End Property
        
        #Region "Tp_Wert"
    
        ''' <summary>
        ''' Tp_Wert Property Change Notification
        ''' </summary>
        Private Sub OnTp_WertChanged()
            Me.___OnPropertyChanged("Tp_Wert")
        End Sub
        #End Region
        
        ''' <summary>
        ''' Tp_Datum Property Value
        ''' </summary>
        Private Property IImplementation_Tp_Datum() As Date Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Tp_Datum
            Get
                Return MyClass.Tp_Datum
            End Get
            Set
                MyClass.Tp_Datum = value
            End Set
        End Property
        
        #Region "Tp_Datum"
    
        ''' <summary>
        ''' Tp_Datum Property Change Notification
        ''' </summary>
        Private Sub OnTp_DatumChanged()
            Me.___OnPropertyChanged("Tp_Datum")
        End Sub
        #End Region
        
        ''' <summary>
        ''' ModusLabor Property Value
        ''' </summary>
        Private Property IImplementation_ModusLabor() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.ModusLabor
            Get
                Return MyClass.ModusLabor
            End Get
            Set
                ' CType accepts Nothing, which detaches the parent. Any other implementation that
                ' is not a ModusLabor throws InvalidCastException before the setter runs.
                MyClass.ModusLabor = CType(value, ModusLabor)
            End Set
        End Property
        
        #Region "ModusLabor"
    
        ''' <summary>
        ''' The EntityRef is created on first access and cached. It receives this entity, the
        ''' property name, the dependent key name, a predicate that matches a parent's Id to
        ''' ModusLaborChild_ModusLabor, and a getter and setter for _ModusLabor.
        ''' </summary>
        Private ReadOnly Property __ModusLabor() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusLabor)
            Get
                If Me.___ModusLabor Is Nothing Then
                    Me.___ModusLabor = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusLabor)(Me, "ModusLabor", New String() {"ModusLaborChild_ModusLabor"}, Function(e) Object.Equals(e.Id, Me.ModusLaborChild_ModusLabor), Function() Me._ModusLabor, Sub(e) Me._ModusLabor = e)
                End If
                Return Me.___ModusLabor
            End Get
        End Property
        ''' <summary>
        ''' This field stays Nothing until __ModusLabor is first read. After that it holds the
        ''' single EntityRef used by every get and set of ModusLabor.
        ''' </summary>
        Private ___ModusLabor As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusLabor)
        #End Region
        
        #End Region
        
    End Class
    
    #End Region
    
End Namespace
