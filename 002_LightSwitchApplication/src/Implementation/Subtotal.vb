' Holds one Subtotal entity on the client: an Id key, a RowVersion byte array, four Bezeichnung_*
' strings and five child collections, exposed both as public properties and through
' LightSwitchApplication.Subtotal.DetailsClass.IImplementation. Each scalar setter ignores a value
' equal to the current one; otherwise it stores the value, calls the base-class
' ___OnPropertyChanged and then raises the INotifyPropertyChanged event. The constructor creates
' the child collections empty and untracked. Each collection gets a lazily built
' EntityRefCollection that pairs it with a rule matching a child's foreign-key property to this
' entity's Id, and the collection getter asks that object to initialize the value before returning
' it. The interface members forward to the public properties, so they share the same checks and
' notifications.
Imports System.CodeDom.Compiler
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Runtime.Serialization
Imports Microsoft.LightSwitch.ClientGenerated.Implementation

Namespace Implementation
    
    '''<summary>
    '''There are no comments for Subtotal in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Data.Services.Common.EntitySetAttribute("SubtotalSet"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    Public Class Subtotal
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Subtotal.DetailsClass.IImplementation
        
        #Region "Factory Method"
        
        '''<summary>
        '''Create a new Subtotal object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateSubtotal(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal bezeichnung_D As String) As Subtotal
            ' The values are assigned through the property setters, not the fields, so each one
            ' that differs from its field default runs the full change notification on the fresh
            ' object.
            Dim newSubtotal As Subtotal = New Subtotal()
            ' An ID of 0 equals the Integer default, so the setter returns early and no
            ' notification fires for it; an ID of 5 fires both notifications.
            newSubtotal.Id = ID
            ' A rowVersion of Nothing compares equal to the empty field under the structural
            ' comparer, so it is skipped in the same way.
            newSubtotal.RowVersion = rowVersion
            newSubtotal.Bezeichnung_D = bezeichnung_D
            Return newSubtotal
        End Function
        
        #End Region
        
        #Region "Primitive Properties"
        
        '''<summary>
        '''There are no comments for Property Id in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set
                ' Object.Equals on two boxed Integers compares their values, so assigning 7 when
                ' Id is already 7 exits here without raising anything.
                If (Global.System.Object.Equals(Id, value)) Then
                    Return
                End If
                _Id = value
                ' The base-class notification runs first, then the public PropertyChanged event;
                ' every scalar property keeps this order.
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        ''' <summary>
        ''' Backing store for Id; writing it directly bypasses both notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        ''' <summary>
        ''' Forwards the property name to the inherited ___OnPropertyChanged, separately from the
        ''' INotifyPropertyChanged event raised by OnPropertyChanged.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        '''<summary>
        '''There are no comments for Property RowVersion in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' A stored Nothing is returned as Nothing rather than as an empty array.
                If (Not (_RowVersion) Is Nothing) Then
                    ' The getter hands out a copy, so a caller that changes the returned bytes
                    ' does not alter the stored version. It also means each read allocates a new
                    ' array.
                    Return CType(_RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If (Global.System.Collections.StructuralComparisons.StructuralEqualityComparer.Equals(RowVersion, value)) Then
                    Return
                End If
                ' The incoming array is stored as given, so the stored content follows any later
                ' change the caller makes to that same array.
                _RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        '''<summary>
        '''There are no comments for Property Bezeichnung_D in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung_D() As String
            Get
                Return _Bezeichnung_D
            End Get
            Set
                ' Object.Equals treats two Nothing values as equal and compares strings by
                ' content, so re-assigning the same text, or Nothing over Nothing, raises nothing.
                If (Global.System.Object.Equals(Bezeichnung_D, value)) Then
                    Return
                End If
                _Bezeichnung_D = value
                Me.OnBezeichnung_DChanged
                Me.OnPropertyChanged("Bezeichnung_D")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung_D As String
        Private Sub OnBezeichnung_DChanged()
            Me.___OnPropertyChanged("Bezeichnung_D")
        End Sub
        
        '''<summary>
        '''There are no comments for Property Bezeichnung_F in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung_F() As String
            Get
                Return _Bezeichnung_F
            End Get
            Set
                ' Same check-store-notify sequence as Bezeichnung_D, keyed by the name
                ' "Bezeichnung_F".
                If (Global.System.Object.Equals(Bezeichnung_F, value)) Then
                    Return
                End If
                _Bezeichnung_F = value
                Me.OnBezeichnung_FChanged
                Me.OnPropertyChanged("Bezeichnung_F")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung_F As String
        Private Sub OnBezeichnung_FChanged()
            Me.___OnPropertyChanged("Bezeichnung_F")
        End Sub
        
        '''<summary>
        '''There are no comments for Property Bezeichnung_I in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung_I() As String
            Get
                Return _Bezeichnung_I
            End Get
            Set
                ' Same sequence again for "Bezeichnung_I"; the name passed to both notifications
                ' must match the property name, or listeners bound to it are not updated.
                If (Global.System.Object.Equals(Bezeichnung_I, value)) Then
                    Return
                End If
                _Bezeichnung_I = value
                Me.OnBezeichnung_IChanged
                Me.OnPropertyChanged("Bezeichnung_I")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung_I As String
        Private Sub OnBezeichnung_IChanged()
            Me.___OnPropertyChanged("Bezeichnung_I")
        End Sub
        
        '''<summary>
        '''There are no comments for Property Bezeichnung_E in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung_E() As String
            Get
                Return _Bezeichnung_E
            End Get
            Set
                ' Same sequence for "Bezeichnung_E", the last of the four string properties.
                If (Global.System.Object.Equals(Bezeichnung_E, value)) Then
                    Return
                End If
                _Bezeichnung_E = value
                Me.OnBezeichnung_EChanged
                Me.OnPropertyChanged("Bezeichnung_E")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung_E As String
        Private Sub OnBezeichnung_EChanged()
            Me.___OnPropertyChanged("Bezeichnung_E")
        End Sub
        
        #End Region
        
        #Region "Navigation Properties"
        
        '''<summary>
        '''There are no comments for TarifSetItem in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifSetItem() As Global.System.Data.Services.Client.DataServiceCollection(Of TarifSetItem)
            Get
                ' The related EntityRefCollection is initialized before the backing field is read,
                ' so the first read goes through it rather than returning the field untouched.
                Me.__TarifSetItem.EnsureValueInitialized
                Return _TarifSetItem
            End Get
            Set
                ' Unlike the scalar setters, this setter has no equality check and does not call
                ' ___OnPropertyChanged; it always replaces the collection and raises only
                ' PropertyChanged.
                _TarifSetItem = value
                Me.OnPropertyChanged("TarifSetItem")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifSetItem As Global.System.Data.Services.Client.DataServiceCollection(Of TarifSetItem)
        
        '''<summary>
        '''There are no comments for Labor01 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor01() As Global.System.Data.Services.Client.DataServiceCollection(Of Labor)
            Get
                ' Same initialize-then-return pattern as TarifSetItem, driven by the Labor01
                ' EntityRefCollection.
                Me.__Labor01.EnsureValueInitialized
                Return _Labor01
            End Get
            Set
                _Labor01 = value
                Me.OnPropertyChanged("Labor01")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor01 As Global.System.Data.Services.Client.DataServiceCollection(Of Labor)
        
        '''<summary>
        '''There are no comments for Labor01Collection in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor01Collection() As Global.System.Data.Services.Client.DataServiceCollection(Of Labor01)
            Get
                ' Initialization goes through __Labor01Collection, whose matching rule uses the
                ' child's Labor01_Subtotal property.
                Me.__Labor01Collection.EnsureValueInitialized
                Return _Labor01Collection
            End Get
            Set
                _Labor01Collection = value
                Me.OnPropertyChanged("Labor01Collection")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of Labor01)
        
        '''<summary>
        '''There are no comments for Tarif01Collection in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarif01Collection() As Global.System.Data.Services.Client.DataServiceCollection(Of Tarif01)
            Get
                ' Initialization goes through __Tarif01Collection before the stored collection is
                ' returned.
                Me.__Tarif01Collection.EnsureValueInitialized
                Return _Tarif01Collection
            End Get
            Set
                _Tarif01Collection = value
                Me.OnPropertyChanged("Tarif01Collection")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of Tarif01)
        
        '''<summary>
        '''There are no comments for ReOffPosCollection in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPosCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffPos)
            Get
                ' Initialization goes through __ReOffPosCollection, the last of the five child
                ' collections.
                Me.__ReOffPosCollection.EnsureValueInitialized
                Return _ReOffPosCollection
            End Get
            Set
                ' Assigning a new collection also changes what the cached EntityRefCollection
                ' sees, because its getter lambda reads the field at call time.
                _ReOffPosCollection = value
                Me.OnPropertyChanged("ReOffPosCollection")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPosCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffPos)
        
        #End Region
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The event is raised with the name given by the caller; if no handler is attached,
            ' RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every child collection is created here, so the navigation getters never return Nothing
        ''' unless a caller assigns Nothing through a setter.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Passing Nothing as the items and TrackingMode.None gives an empty collection that no
            ' data service context tracks automatically.
            _TarifSetItem = New DataServiceCollection(Of TarifSetItem)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
            _Labor01 = New DataServiceCollection(Of Labor)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
            _Labor01Collection = New DataServiceCollection(Of Labor01)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
            _Tarif01Collection = New DataServiceCollection(Of Tarif01)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
            _ReOffPosCollection = New DataServiceCollection(Of ReOffPos)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        End Sub
        
        #Region "IImplementation Members"
        
        ''' <summary>
        ''' Explicit interface members are private, so this code is reached only through an
        ''' IImplementation reference. The setter goes through Id, so its equality check and
        ''' notifications still apply.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through RowVersion, so interface callers also receive a copy of the array rather
        ''' than the stored one.
        ''' </summary>
        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung_D As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_D
            Get
                Return Me.Bezeichnung_D
            End Get
            Set
                Me.Bezeichnung_D = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung_F As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_F
            Get
                Return Me.Bezeichnung_F
            End Get
            Set
                Me.Bezeichnung_F = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung_I As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_I
            Get
                Return Me.Bezeichnung_I
            End Get
            Set
                Me.Bezeichnung_I = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung_E As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_E
            Get
                Return Me.Bezeichnung_E
            End Get
            Set
                Me.Bezeichnung_E = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed as a plain read-only IEnumerable, so interface callers can enumerate the
        ''' children but cannot replace the collection.
        ''' </summary>
        Private ReadOnly Property IImplementation_TarifSetItem As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.TarifSetItem
            Get
                Return Me.TarifSetItem
            End Get
        End Property
        
        ''' <summary>
        ''' Built on first access and cached in ___TarifSetItem, so later reads return the same
        ''' instance.
        ''' </summary>
        Friend ReadOnly Property __TarifSetItem As EntityRefCollection(Of TarifSetItem)
            Get
                If (Me.___TarifSetItem Is Nothing) Then
                    ' The arguments are the owning entity, the navigation name, a lambda that
                    ' reads the current backing collection and a predicate that matches a child
                    ' whose Tarif01_Subtotal equals this entity's Id. Because the predicate reads
                    ' Me.Id when it runs, changing Id later changes which children match.
                    Me.___TarifSetItem = New EntityRefCollection(Of TarifSetItem)(Me, "TarifSetItem", Function() Me._TarifSetItem, Function(e) Object.Equals(e.Tarif01_Subtotal, Me.Id))
                End If
                Return Me.___TarifSetItem
            End Get
        End Property
        ''' <summary>
        ''' Stays Nothing until __TarifSetItem is first read, for example by the TarifSetItem
        ''' getter.
        ''' </summary>
        Private ___TarifSetItem As EntityRefCollection(Of TarifSetItem)
        
        Private ReadOnly Property IImplementation_Labor01 As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Labor01
            Get
                ' Returns the public Labor01 property, so enumerating through the interface also
                ' triggers the initialization step.
                Return Me.Labor01
            End Get
        End Property
        
        Friend ReadOnly Property __Labor01 As EntityRefCollection(Of Labor)
            Get
                If (Me.___Labor01 Is Nothing) Then
                    ' Labor children are matched through their Table1Item_Subtotal property
                    ' against this entity's Id.
                    Me.___Labor01 = New EntityRefCollection(Of Labor)(Me, "Labor01", Function() Me._Labor01, Function(e) Object.Equals(e.Table1Item_Subtotal, Me.Id))
                End If
                Return Me.___Labor01
            End Get
        End Property
        Private ___Labor01 As EntityRefCollection(Of Labor)
        
        Private ReadOnly Property IImplementation_Labor01Collection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Labor01Collection
            Get
                Return Me.Labor01Collection
            End Get
        End Property
        
        Friend ReadOnly Property __Labor01Collection As EntityRefCollection(Of Labor01)
            Get
                If (Me.___Labor01Collection Is Nothing) Then
                    ' Labor01 children are matched through Labor01_Subtotal; the name
                    ' "Labor01Collection" must match the public property name.
                    Me.___Labor01Collection = New EntityRefCollection(Of Labor01)(Me, "Labor01Collection", Function() Me._Labor01Collection, Function(e) Object.Equals(e.Labor01_Subtotal, Me.Id))
                End If
                Return Me.___Labor01Collection
            End Get
        End Property
        Private ___Labor01Collection As EntityRefCollection(Of Labor01)
        
        Private ReadOnly Property IImplementation_Tarif01Collection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Tarif01Collection
            Get
                ' Returns the public property, so the initialization step in its getter also runs
                ' for interface callers.
                Return Me.Tarif01Collection
            End Get
        End Property
        
        Friend ReadOnly Property __Tarif01Collection As EntityRefCollection(Of Tarif01)
            Get
                If (Me.___Tarif01Collection Is Nothing) Then
                    ' Tarif01 children are matched through their Tarif01_Subtotal property against
                    ' this entity's Id.
                    Me.___Tarif01Collection = New EntityRefCollection(Of Tarif01)(Me, "Tarif01Collection", Function() Me._Tarif01Collection, Function(e) Object.Equals(e.Tarif01_Subtotal, Me.Id))
                End If
                Return Me.___Tarif01Collection
            End Get
        End Property
        Private ___Tarif01Collection As EntityRefCollection(Of Tarif01)
        
        Private ReadOnly Property IImplementation_ReOffPosCollection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.ReOffPosCollection
            Get
                ' Returns the public ReOffPosCollection, so interface callers also go through its
                ' initialization step.
                Return Me.ReOffPosCollection
            End Get
        End Property
        
        Friend ReadOnly Property __ReOffPosCollection As EntityRefCollection(Of ReOffPos)
            Get
                If (Me.___ReOffPosCollection Is Nothing) Then
                    ' ReOffPos children are matched through ReOffPos_Subtotal; as with the others,
                    ' the lambda reads the current _ReOffPosCollection field rather than keeping
                    ' the collection the constructor created.
                    Me.___ReOffPosCollection = New EntityRefCollection(Of ReOffPos)(Me, "ReOffPosCollection", Function() Me._ReOffPosCollection, Function(e) Object.Equals(e.ReOffPos_Subtotal, Me.Id))
                End If
                Return Me.___ReOffPosCollection
            End Get
        End Property
        ''' <summary>
        ''' Cache for the lazily built ReOffPos EntityRefCollection; it stays Nothing until first
        ''' requested.
        ''' </summary>
        Private ___ReOffPosCollection As EntityRefCollection(Of ReOffPos)
        
        #End Region
    End Class
End Namespace
