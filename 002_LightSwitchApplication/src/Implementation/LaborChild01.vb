' Client-side entity for a child record that points to a parent Labor01 through the integer key
' Labor01_LaborChild01. Each scalar setter ignores assignments equal to the current value.
' Otherwise it stores the value, reports the change through the inherited ___OnPropertyChanged,
' and then raises the public PropertyChanged event. The Labor01 navigation property is resolved
' lazily through an EntityRef, which matches a parent whose Id equals the key. Assigning a parent
' keeps the key and the parents' child collections in step.
Namespace Implementation
<System.Data.Services.Common.EntitySetAttribute("LaborChild01Set"),
 System.Diagnostics.DebuggerNonUserCodeAttribute,
 System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),
 System.Data.Services.Common.DataServiceKeyAttribute("Id"),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public Class LaborChild01
    Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
    Implements Global.System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.LaborChild01.DetailsClass.IImplementation

    ''' <summary>
    ''' Factory method which constructs a new instance.  It can be used to construct an instance server-side or client-side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateLaborChild01(ID As Integer, rowVersion() As Byte, erfassungscode As String, laborcode As String, leistung_D As String, labor01_LaborChild01 As Integer) As LaborChild01

        ' Every value goes through a property setter, so assignments that differ from the field
        ' defaults raise both notifications. An ID of 0 or a Nothing string equals the default and
        ' returns early without raising anything.
        Dim newEntity As New LaborChild01()

        newEntity.Id = ID
        newEntity.RowVersion = rowVersion
        newEntity.Erfassungscode = erfassungscode
        newEntity.Laborcode = laborcode
        newEntity.Leistung_D = leistung_D
        newEntity.Labor01_LaborChild01 = labor01_LaborChild01


        Return newEntity
    End Function

#Region "Primitive Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Id() As Integer Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Id
        Get
            Return _Id
        End Get
        Set(ByVal value As Integer)
            ' Object.Equals compares the boxed integers by value, so assigning 5 when Id is
            ' already 5 raises no notification.
            If Global.System.Object.Equals(Id, value) Then
                Return
            End If
            _Id = value
            ' The change is reported twice: first to the inherited ___OnPropertyChanged, then to
            ' subscribers of the public PropertyChanged event.
            OnIdChanged()
            OnPropertyChanged("Id")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Id As Integer
    Private Sub OnIdChanged()
        ___OnPropertyChanged("Id")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property RowVersion() As Byte() Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.RowVersion
        Get
            If _RowVersion IsNot Nothing Then
                ' The getter hands out a clone, so a caller who edits the returned array does not
                ' alter the stored row version.
                Return DirectCast(_RowVersion.Clone(), Byte())
            End If
            Return Nothing
        End Get
        Set(ByVal value As Byte())
            ' The getter returns a new clone on every call, so a reference comparison would never
            ' match. The structural comparer checks element by element instead, and assigning a
            ' different array holding the same bytes, such as {1, 2} over {1, 2}, is treated as no
            ' change.
            If Global.System.Collections.StructuralComparisons.StructuralEqualityComparer.Equals(RowVersion, value) Then
                Return
            End If
            _RowVersion = value
            OnRowVersionChanged()
            OnPropertyChanged("RowVersion")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _RowVersion() As Byte
    Private Sub OnRowVersionChanged()
        ___OnPropertyChanged("RowVersion")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Erfassungscode() As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Erfassungscode
        Get
            Return _Erfassungscode
        End Get
        Set(ByVal value As String)
            ' String equality here is ordinal and case-sensitive, so replacing "abc" with "ABC"
            ' counts as a change and raises both notifications.
            If Global.System.Object.Equals(Erfassungscode, value) Then
                Return
            End If
            _Erfassungscode = value
            OnErfassungscodeChanged()
            OnPropertyChanged("Erfassungscode")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Erfassungscode As String
    Private Sub OnErfassungscodeChanged()
        ___OnPropertyChanged("Erfassungscode")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Laborcode() As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Laborcode
        Get
            Return _Laborcode
        End Get
        Set(ByVal value As String)
            If Global.System.Object.Equals(Laborcode, value) Then
                Return
            End If
            _Laborcode = value
            OnLaborcodeChanged()
            OnPropertyChanged("Laborcode")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Laborcode As String
    Private Sub OnLaborcodeChanged()
        ___OnPropertyChanged("Laborcode")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Leistung_D() As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Leistung_D
        Get
            Return _Leistung_D
        End Get
        Set(ByVal value As String)
            If Global.System.Object.Equals(Leistung_D, value) Then
                Return
            End If
            _Leistung_D = value
            OnLeistung_DChanged()
            OnPropertyChanged("Leistung_D")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Leistung_D As String
    Private Sub OnLeistung_DChanged()
        ___OnPropertyChanged("Leistung_D")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Labor01_LaborChild01() As Integer
        Get
            Return _Labor01_LaborChild01
        End Get
        Set(ByVal value As Integer)
            If Global.System.Object.Equals(Labor01_LaborChild01, value) Then
                Return
            End If
            _Labor01_LaborChild01 = value
            OnLabor01_LaborChild01Changed()
            OnPropertyChanged("Labor01_LaborChild01")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Labor01_LaborChild01 As Integer
    ''' <summary>
    ''' The key change is also announced under "Labor01", because the navigation property is derived
    ''' from this key and may now refer to a different parent.
    ''' </summary>
    Private Sub OnLabor01_LaborChild01Changed()
        ___OnPropertyChanged("Labor01_LaborChild01")
        ___OnPropertyChanged("Labor01")
    End Sub

#End Region

#Region "Associated Entities"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Labor01() As Labor01
        Get
            ' The EntityRef owns the getter and setter delegates for _Labor01, so it can fill the
            ' field before the field is read here.
            Me.__Labor01.EnsureValueInitialized()
            Return _Labor01
        End Get
        Set(ByVal value As Labor01)
            ' The old value is read through the property rather than the field, so the current
            ' parent is initialized before it is compared and detached.
            Dim oldValue As Labor01 = Me.Labor01
            If (oldValue Is value) Then
                Return
            End If

            ' The child is detached from the old parent before anything else changes. The field is
            ' cleared, the EntityRef is told, and the child is removed from the old parent's
            ' collection.
            If (oldValue IsNot Nothing) Then
                _Labor01 = Nothing
                __Labor01.OnValueSet()
                oldValue.LaborChild01Collection.Remove(Me)
            End If

            ' The key is synchronised only while ___Host is set. Assigning a parent with Id 7 sets
            ' the key to 7, and assigning Nothing sets it to 0. Each of these goes through the key
            ' setter, which raises its own notifications.
            If Not Me.___Host Is Nothing Then
                If value IsNot Nothing Then
                    Me.Labor01_LaborChild01 = value.Id
                Else
                    Me.Labor01_LaborChild01 = 0
                End If
            End If

            _Labor01 = value
            __Labor01.OnValueSet()

            If value IsNot Nothing Then
                ' The child adds itself to the new parent's child collection, so both sides of the
                ' relationship agree after the assignment.
                value.__LaborChild01Collection.Add(Me)
            End If
            ___OnPropertyChanged("Labor01")
            OnPropertyChanged("Labor01")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Labor01 As Labor01

    ''' <summary>
    ''' This explicit interface member exposes the parent through the untyped IImplementation
    ''' contract and forwards to the typed Labor01 property.
    ''' </summary>
    Private Property IImplementation_Labor01() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Labor01
        Get
            Return Me.Labor01
        End Get
        Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' DirectCast throws InvalidCastException if the value is some other entity type.
            ' Nothing passes through and clears the parent.
            Me.Labor01 = DirectCast(value, Labor01)
        End Set
    End Property

    Private ReadOnly Property __Labor01() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor01)
        Get
            ' The EntityRef is created on first use and reused after that. Its match function
            ' reads Labor01_LaborChild01 each time it runs, so it always compares candidates
            ' against the current key rather than the key at creation.
            If ___Labor01 Is Nothing Then

                ' The string array names the key property that the reference depends on. The last
                ' two lambdas let the EntityRef read and write the backing field _Labor01
                ' directly.
                ___Labor01 = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor01)(Me, "Labor01", New String() {"Labor01_LaborChild01"}, Function(e) Global.System.Object.Equals(e.Id, Labor01_LaborChild01), Function() _Labor01, Sub(e) _Labor01 = e)
            End If
            Return ___Labor01
        End Get
    End Property
    Private ___Labor01 As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Labor01)

#End Region

#Region "Property Change Notification"

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' A PropertyChangedEventArgs is built for every call, and when nobody is subscribed,
        ' RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub

#End Region

End Class
End Namespace
