' Defines a client-side entity row for the "Labor01Set" data service set, with a key, a row
' version, text and decimal fields, and two integer foreign keys. Each integer key is paired with
' a lazily loaded reference to an MWST or a Subtotal entity, and there is a LaborChild01 child
' collection. Every primitive setter ignores an unchanged value. Otherwise it stores the field,
' reports the name through the base class's ___OnPropertyChanged, and then raises this class's own
' PropertyChanged event. Setting a reference writes that entity's Id into the matching key once
' the entity has a host, and moves this row between the old and new parents' Labor01 collections.
Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Runtime.Serialization

Namespace Implementation

    '''<summary>
    ''' No Documentation Found.
    '''</summary>
    <DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),
    DataServiceKey("Id"),
    EntitySetAttribute("Labor01Set"),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),
    Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Class Labor01
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation

        #Region "Initializers"

        '''<summary>
        ''' Initializes the entity's Collections.
        '''</summary>
        Public Sub New()
            MyBase.New()

            ' The child collection is created here with no data service context and
            ' TrackingMode.None, so it is not tracked by a context. The constructor fills it so
            ' the collection property never starts out empty-handed.
            Me._LaborChild01Collection = New Global.System.Data.Services.Client.DataServiceCollection(Of LaborChild01)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        End Sub

        #End Region

        #Region "Creation Method"

        '''<summary>
        ''' Create an instance of Labor01.
        '''</summary>
        '''<param name="ID">Initial value of MyEntity.</param>
        '''<param name="rowVersion">Initial value of MyEntity.</param>
        '''<param name="erfassungscode">Initial value of MyEntity.</param>
        '''<param name="laborcode">Initial value of MyEntity.</param>
        '''<param name="leistung_D">Initial value of MyEntity.</param>
        '''<param name="tp_Position">Initial value of MyEntity.</param>
        '''<param name="tp_Fr_Proz">Initial value of MyEntity.</param>
        '''<param name="labor01_MWST">Initial value of MyEntity.</param>
        '''<param name="labor01_Subtotal">Initial value of MyEntity.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateLabor01(ID As Integer, rowVersion As Byte(), erfassungscode As String, laborcode As String, leistung_D As String, tp_Position As String, tp_Fr_Proz As Decimal, labor01_MWST As Integer, labor01_Subtotal As Integer) As Labor01
            ' Every value goes through the public setters, so each assignment that differs from
            ' the new instance's default raises change notifications. For example, an ID of 0
            ' equals the default and raises nothing. Leistung_F, Leistung_I and Leistung_E are not
            ' parameters and stay Nothing.
            Dim newLabor01 As New Labor01()
            newLabor01.Id = ID
            ' The array passed in is stored by reference. Only reads of RowVersion hand out
            ' copies.
            newLabor01.RowVersion = rowVersion
            newLabor01.Erfassungscode = erfassungscode
            newLabor01.Laborcode = laborcode
            newLabor01.Leistung_D = leistung_D
            newLabor01.Tp_Position = tp_Position
            newLabor01.Tp_Fr_Proz = tp_Fr_Proz
            ' Setting the key this way also raises a notification for MWST. The MWST reference
            ' itself is not assigned or loaded here.
            newLabor01.Labor01_MWST = labor01_MWST
            newLabor01.Labor01_Subtotal = labor01_Subtotal

            Return newLabor01
        End Function

        #End Region

        #Region "Primitive Properties"

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Id As Integer Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Id
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Object.Equals boxes both integers and compares their values. Assigning the
                ' current Id therefore returns before anything is stored or reported.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If

                _Id = value
                ' Notifications go out in a fixed order: first the base class through OnIdChanged,
                ' then this class's PropertyChanged event.
                OnIdChanged()
                OnPropertyChanged("Id")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Id As Integer
        ''' <summary>
        ''' Reports the change to the entity base class. OnPropertyChanged separately reports it to
        ''' subscribers of this class's event.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property RowVersion As Byte() Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.RowVersion
            Get
                ' A caller gets a copy of the stored array, so changing the returned bytes does
                ' not alter the stored row version. A Nothing field is returned as Nothing without
                ' cloning.
                If _RowVersion IsNot Nothing Then
                    Return DirectCast(_RowVersion.Clone, Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If

                ' The caller's array itself becomes the stored value. Comparing against
                ' Me.RowVersion goes through the getter, so each set first makes a copy to
                ' compare.
                _RowVersion = value
                OnRowVersionChanged()
                OnPropertyChanged("RowVersion")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _RowVersion As Byte()
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Erfassungscode As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Erfassungscode
            Get
                Return _Erfassungscode
            End Get
            Set(value As String)
                ' String equality here is ordinal and case-sensitive. "A" and "a" count as a
                ' change, and so do Nothing and an empty string.
                If Object.Equals(Me.Erfassungscode, value) Then
                    Return
                End If

                _Erfassungscode = value
                OnErfassungscodeChanged()
                OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Erfassungscode As String
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Laborcode As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Laborcode
            Get
                Return _Laborcode
            End Get
            Set(value As String)
                If Object.Equals(Me.Laborcode, value) Then
                    Return
                End If

                _Laborcode = value
                OnLaborcodeChanged()
                OnPropertyChanged("Laborcode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Laborcode As String
        Private Sub OnLaborcodeChanged()
            Me.___OnPropertyChanged("Laborcode")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Leistung_D As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_D
            Get
                Return _Leistung_D
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_D, value) Then
                    Return
                End If

                _Leistung_D = value
                OnLeistung_DChanged()
                OnPropertyChanged("Leistung_D")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Leistung_D As String
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Leistung_F As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_F
            Get
                ' This field is left out of CreateLabor01, so it stays Nothing until it is set
                ' through this property.
                Return _Leistung_F
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_F, value) Then
                    Return
                End If

                _Leistung_F = value
                OnLeistung_FChanged()
                OnPropertyChanged("Leistung_F")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Leistung_F As String
        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Leistung_I As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_I
            Get
                Return _Leistung_I
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_I, value) Then
                    Return
                End If

                _Leistung_I = value
                OnLeistung_IChanged()
                OnPropertyChanged("Leistung_I")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Leistung_I As String
        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Leistung_E As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_E
            Get
                Return _Leistung_E
            End Get
            Set(value As String)
                If Object.Equals(Me.Leistung_E, value) Then
                    Return
                End If

                _Leistung_E = value
                OnLeistung_EChanged()
                OnPropertyChanged("Leistung_E")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Leistung_E As String
        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Tp_Position As String Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Tp_Position
            Get
                Return _Tp_Position
            End Get
            Set(value As String)
                If Object.Equals(Me.Tp_Position, value) Then
                    Return
                End If

                _Tp_Position = value
                OnTp_PositionChanged()
                OnPropertyChanged("Tp_Position")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Tp_Position As String
        Private Sub OnTp_PositionChanged()
            Me.___OnPropertyChanged("Tp_Position")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Tp_Fr_Proz As Decimal Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return _Tp_Fr_Proz
            End Get
            Set(value As Decimal)
                ' Decimal equality compares numeric value, not scale. If the field holds 1.0,
                ' assigning 1.00 is treated as no change, and the stored value keeps its old
                ' scale.
                If Object.Equals(Me.Tp_Fr_Proz, value) Then
                    Return
                End If

                _Tp_Fr_Proz = value
                OnTp_Fr_ProzChanged()
                OnPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Tp_Fr_Proz As Decimal
        Private Sub OnTp_Fr_ProzChanged()
            Me.___OnPropertyChanged("Tp_Fr_Proz")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Labor01_MWST As Integer
            Get
                Return _Labor01_MWST
            End Get
            Set(value As Integer)
                ' This integer holds the Id of the related MWST entity. Unlike the fields above
                ' it, it is not part of the IImplementation interface; the interface exposes the
                ' MWST reference instead.
                If Object.Equals(Me.Labor01_MWST, value) Then
                    Return
                End If

                _Labor01_MWST = value
                OnLabor01_MWSTChanged()
                OnPropertyChanged("Labor01_MWST")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Labor01_MWST As Integer
        ''' <summary>
        ''' The MWST reference is resolved from this key, so its change is also reported under
        ''' "MWST". Listeners bound to the reference then learn that it may now point elsewhere.
        ''' </summary>
        Private Sub OnLabor01_MWSTChanged()

            Me.___OnPropertyChanged("Labor01_MWST")
            Me.___OnPropertyChanged("MWST")
        End Sub

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Labor01_Subtotal As Integer
            Get
                Return _Labor01_Subtotal
            End Get
            Set(value As Integer)
                If Object.Equals(Me.Labor01_Subtotal, value) Then
                    Return
                End If

                _Labor01_Subtotal = value
                OnLabor01_SubtotalChanged()
                OnPropertyChanged("Labor01_Subtotal")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Labor01_Subtotal As Integer
        ''' <summary>
        ''' Reports "Subtotal" as well as the key, for the same reason as the MWST key above.
        ''' </summary>
        Private Sub OnLabor01_SubtotalChanged()

            Me.___OnPropertyChanged("Labor01_Subtotal")
            Me.___OnPropertyChanged("Subtotal")
        End Sub

        #End Region

        #Region "Named Navigation Properties"

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property MWST As MWST
            Get
                ' Before the backing field is returned, the EntityRef gets a chance to fill it by
                ' matching the current Labor01_MWST key.
                Me.__MWST.EnsureValueInitialized()
                Return _MWST
            End Get
            Set(value As MWST)
                ' The old value is read through the getter rather than the field, so an MWST that
                ' has not been loaded yet is resolved before it is compared and detached.
                Dim previous = Me.MWST
                ' The check compares references, so reassigning the same instance changes nothing
                ' and raises nothing.
                If previous Is value Then
                    Return
                End If

                ' Detaching happens first: the field is cleared, the EntityRef is told, and this
                ' row is removed from the old parent's collection. Only then is the new parent
                ' attached.
                If previous IsNot Nothing Then
                    _MWST = Nothing
                    Me.__MWST.OnValueSet()
                    previous.Labor01Collection.Remove(Me)
                End If

                ' The key is synced only while the entity has a host. Without a host, the
                ' reference changes but Labor01_MWST keeps its old number.
                If Me.___Host IsNot Nothing Then
                    If value IsNot Nothing Then
                        ' For example, an MWST with Id 7 sets Labor01_MWST to 7. That runs the
                        ' key's setter and raises "Labor01_MWST" and "MWST" before the new
                        ' reference is stored below.
                        Me.Labor01_MWST = value.Id
                    Else
                        ' Nothing assigned to an Integer becomes 0, so clearing the reference
                        ' stores 0 as the key.
                        Me.Labor01_MWST = Nothing
                    End If
                End If

                ' The new reference is stored after the key. The EntityRef is then told, and this
                ' row is added to the new parent's Labor01 collection, so both sides point at each
                ' other.
                _MWST = value
                Me.__MWST.OnValueSet()
                If value IsNot Nothing Then
                    value.__Labor01Collection.Add(Me)
                End If

                ' The change is reported to the base class and then to this class's
                ' PropertyChanged subscribers.
                Me.___OnPropertyChanged("MWST")
                OnPropertyChanged("MWST")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _MWST As MWST
        ''' <summary>
        ''' Exposes the MWST reference through the interface as a plain IEntityImplementation. Reads
        ''' and writes go through the public property, so its key syncing and collection updates
        ''' still apply.
        ''' </summary>
        Private Property IImplementation_MWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' A non-null value that is not an MWST makes DirectCast throw
                ' InvalidCastException. Nothing passes through and clears the reference.
                Me.MWST = DirectCast(value, MWST)
            End Set
        End Property
        Private ___MWST As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
        Private ReadOnly Property __MWST As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
            Get
                ' The EntityRef is built on first use. It is given the property name, the key
                ' field that drives it, a predicate matching an MWST whose Id equals Labor01_MWST,
                ' and delegates that read and write the _MWST field.
                If ___MWST Is Nothing Then ___MWST = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)(Me, "MWST", New String() {"Labor01_MWST"}, Function(e) Object.Equals(e.Id, Me.Labor01_MWST), Function() Me._MWST, Sub(e) Me._MWST = e)
                Return ___MWST
            End Get
        End Property

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Subtotal As Subtotal
            Get
                ' Works like the MWST getter, but the match is by Labor01_Subtotal.
                Me.__Subtotal.EnsureValueInitialized()
                Return _Subtotal
            End Get
            Set(value As Subtotal)
                ' This setter follows the same order as the MWST setter: compare references,
                ' detach the old parent, sync the key when hosted, store the new value, attach to
                ' the new parent, then notify.
                Dim previous = Me.Subtotal
                If previous Is value Then
                    Return
                End If

                If previous IsNot Nothing Then
                    _Subtotal = Nothing
                    Me.__Subtotal.OnValueSet()
                    previous.Labor01Collection.Remove(Me)
                End If

                If Me.___Host IsNot Nothing Then
                    If value IsNot Nothing Then
                        ' A Subtotal with Id 12 sets Labor01_Subtotal to 12. Clearing the
                        ' reference while hosted stores 0.
                        Me.Labor01_Subtotal = value.Id
                    Else
                        Me.Labor01_Subtotal = Nothing
                    End If
                End If

                _Subtotal = value
                Me.__Subtotal.OnValueSet()
                If value IsNot Nothing Then
                    value.__Labor01Collection.Add(Me)
                End If

                Me.___OnPropertyChanged("Subtotal")
                OnPropertyChanged("Subtotal")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Subtotal As Subtotal
        Private Property IImplementation_Subtotal As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' As with MWST, a non-null value of another type throws InvalidCastException from
                ' DirectCast.
                Me.Subtotal = DirectCast(value, Subtotal)
            End Set
        End Property
        Private ___Subtotal As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
        Private ReadOnly Property __Subtotal As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
            Get
                ' Built lazily like the MWST reference. It matches a Subtotal whose Id equals
                ' Labor01_Subtotal and reads and writes the _Subtotal field.
                If ___Subtotal Is Nothing Then ___Subtotal = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)(Me, "Subtotal", New String() {"Labor01_Subtotal"}, Function(e) Object.Equals(e.Id, Me.Labor01_Subtotal), Function() Me._Subtotal, Sub(e) Me._Subtotal = e)
                Return ___Subtotal
            End Get
        End Property

        #End Region

        #Region "Collections"

        '''<summary>
        ''' No Documentation Found.
        '''</summary>
        Private ReadOnly Property IImplementation_LaborChild01Collection As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Labor01.DetailsClass.IImplementation.LaborChild01Collection
            Get
                ' The interface only sees the children as a plain IEnumerable, which gives it read
                ' access without the typed collection.
                Return Me.LaborChild01Collection
            End Get
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property LaborChild01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of LaborChild01)
            Get
                ' Before returning, the children are given a chance to be populated through the
                ' EntityRefCollection. The collection that is returned is the one held in
                ' _LaborChild01Collection.
                Me.__LaborChild01Collection.EnsureValueInitialized()
                Return _LaborChild01Collection
            End Get
            Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of LaborChild01))
                ' This setter has no equality check, and it does not report to the base class. It
                ' swaps the collection and raises only this class's PropertyChanged event.
                _LaborChild01Collection = value
                OnPropertyChanged("LaborChild01Collection")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _LaborChild01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of LaborChild01)
        Friend ReadOnly Property __LaborChild01Collection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChild01)
            Get
                ' Built on first use. It reads the current _LaborChild01Collection through a
                ' delegate, so a collection swapped in by the setter is the one it uses. It
                ' matches children whose Labor01_LaborChild01 equals this row's Id.
                If ___LaborChild01Collection Is Nothing Then ___LaborChild01Collection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChild01)(Me, "LaborChild01Collection", Function() Me._LaborChild01Collection, Function(e) Object.Equals(e.Labor01_LaborChild01, Me.Id))
                Return ___LaborChild01Collection
            End Get
        End Property
        Private ___LaborChild01Collection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChild01)

        #End Region

        '''<summary>
        ''' Occurs when a property value changes.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        '''<summary>
        ''' Raises the PropertyChanged event.
        '''</summary>
        '''<param name="property">Name of property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)

            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. Each call sends one property name per event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub
    End Class
End Namespace
