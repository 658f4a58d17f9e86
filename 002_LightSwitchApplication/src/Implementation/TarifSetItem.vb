' Defines the client-side record for one row of the TarifSet entity set, keyed by Id, for
' data-service serialization and data binding. Every scalar setter follows the same path: skip if
' the value is equal, store the field, tell the base EntityBase through ___OnPropertyChanged, then
' raise the public PropertyChanged event. Private explicit interface members forward to the public
' properties, so callers through the details interface get the same checks and events. The
' Subtotal and MWST references are kept in step with the integer keys Tarif01_Subtotal and
' Tarif01_MWST through lazily created EntityRef helpers. The TarifChildSetItem collection is tied
' to Id through an EntityRefCollection.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports Microsoft.LightSwitch.ClientGenerated.Implementation
Imports Microsoft.LightSwitch.Internal

Namespace Implementation

    ''' <summary>
    ''' DataServiceKey makes Id the identity the data service uses for this entity, and EntitySet
    ''' names the set it belongs to. EntityBase supplies ___OnPropertyChanged and ___Host, which the
    ''' members below rely on. Two notification channels exist side by side: the base-class one and
    ''' the INotifyPropertyChanged event declared further down.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     System.Data.Services.Common.EntitySetAttribute("TarifSet"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class TarifSetItem
        Inherits EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' The getter hands out copies of this array, so only the RowVersion setter can change what
        ''' is stored here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarifcode As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_D As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_F As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_I As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_E As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Position As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Fr_Proz As Decimal
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01_Subtotal As Integer
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01_MWST As Integer
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Subtotal As LightSwitchApplication.Implementation.Subtotal
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWST As LightSwitchApplication.Implementation.MWST
        
        ''' <summary>
        ''' The collection starts empty rather than Nothing, with TrackingMode.None, so it is not
        ''' bound to any data service context. The TarifChildSetItem getter can therefore return it
        ''' before anything has been loaded.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifChildSetItem As System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem) = New System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem)(Nothing, System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Each value is assigned through its public property, not its field, so every assignment
        ''' runs the equality check and raises both notifications. Leistung_F, Leistung_I and
        ''' Leistung_E are not parameters and stay Nothing. Only the integer keys Tarif01_Subtotal
        ''' and Tarif01_MWST are set, not the Subtotal and MWST references, so those are resolved
        ''' later through their EntityRef helpers.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTarifSetItem(ByVal ID As Integer, ByVal rowVersion As Byte(), ByVal erfassungscode As String, ByVal tarifcode As String, ByVal leistung_D As String, ByVal tp_Position As String, ByVal tp_Fr_Proz As Decimal, ByVal tarif01_Subtotal As Integer, ByVal tarif01_MWST As Integer) As LightSwitchApplication.Implementation.TarifSetItem
            Dim newTarifSetItem As LightSwitchApplication.Implementation.TarifSetItem = New LightSwitchApplication.Implementation.TarifSetItem()
            newTarifSetItem.Id = ID
            newTarifSetItem.RowVersion = rowVersion
            newTarifSetItem.Erfassungscode = erfassungscode
            newTarifSetItem.Tarifcode = tarifcode
            newTarifSetItem.Leistung_D = leistung_D
            newTarifSetItem.Tp_Position = tp_Position
            newTarifSetItem.Tp_Fr_Proz = tp_Fr_Proz
            newTarifSetItem.Tarif01_Subtotal = tarif01_Subtotal
            newTarifSetItem.Tarif01_MWST = tarif01_MWST
            Return newTarifSetItem
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Writing back an equal value returns here, so no change events are raised and
                ' bound views are not refreshed for nothing.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                
                Me._Id = value
                ' The base-class notification runs first, and the INotifyPropertyChanged event
                ' follows.
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        ''' <summary>
        ''' Forwarding to the public property means an Id set through the details interface still
        ''' gets the equality check and both notifications.
        ''' </summary>
        Private Property __DetailsClass_IImplementation_Id() As Integer Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        ''' <summary>
        ''' Each scalar has its own On…Changed hook, so a single property can report more than one
        ''' name, as OnTarif01_SubtotalChanged and OnTarif01_MWSTChanged do.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Me._RowVersion IsNot Nothing) Then
                    ' Returning a clone means a caller who edits the returned array does not
                    ' change the stored version. An array filled in place is not seen as a change.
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
                
                ' The caller's array is stored as is, so later edits to that same array by the
                ' caller reach the stored value.
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(ByVal value As Byte())
                Me.RowVersion = value
            End Set
        End Property
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode() As String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                If Object.Equals(Me.Erfassungscode, value) Then
                    Return
                End If
                
                Me._Erfassungscode = value
                Me.OnErfassungscodeChanged()
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Erfassungscode() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarifcode() As String
            Get
                Return Me._Tarifcode
            End Get
            Set
                If Object.Equals(Me.Tarifcode, value) Then
                    Return
                End If
                
                Me._Tarifcode = value
                Me.OnTarifcodeChanged()
                Me.OnPropertyChanged("Tarifcode")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Tarifcode() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set
                Me.Tarifcode = value
            End Set
        End Property
        Private Sub OnTarifcodeChanged()
            Me.___OnPropertyChanged("Tarifcode")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_D() As String
            Get
                Return Me._Leistung_D
            End Get
            Set
                If Object.Equals(Me.Leistung_D, value) Then
                    Return
                End If
                
                Me._Leistung_D = value
                Me.OnLeistung_DChanged()
                Me.OnPropertyChanged("Leistung_D")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Leistung_D() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_F() As String
            Get
                Return Me._Leistung_F
            End Get
            Set
                If Object.Equals(Me.Leistung_F, value) Then
                    Return
                End If
                
                Me._Leistung_F = value
                Me.OnLeistung_FChanged()
                Me.OnPropertyChanged("Leistung_F")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Leistung_F() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set
                Me.Leistung_F = value
            End Set
        End Property
        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_I() As String
            Get
                Return Me._Leistung_I
            End Get
            Set
                If Object.Equals(Me.Leistung_I, value) Then
                    Return
                End If
                
                Me._Leistung_I = value
                Me.OnLeistung_IChanged()
                Me.OnPropertyChanged("Leistung_I")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Leistung_I() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set
                Me.Leistung_I = value
            End Set
        End Property
        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_E() As String
            Get
                Return Me._Leistung_E
            End Get
            Set
                If Object.Equals(Me.Leistung_E, value) Then
                    Return
                End If
                
                Me._Leistung_E = value
                Me.OnLeistung_EChanged()
                Me.OnPropertyChanged("Leistung_E")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Leistung_E() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set
                Me.Leistung_E = value
            End Set
        End Property
        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Position() As String
            Get
                Return Me._Tp_Position
            End Get
            Set
                If Object.Equals(Me.Tp_Position, value) Then
                    Return
                End If
                
                Me._Tp_Position = value
                Me.OnTp_PositionChanged()
                Me.OnPropertyChanged("Tp_Position")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Tp_Position() As String Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tp_Position
            Get
                Return Me.Tp_Position
            End Get
            Set
                Me.Tp_Position = value
            End Set
        End Property
        Private Sub OnTp_PositionChanged()
            Me.___OnPropertyChanged("Tp_Position")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Fr_Proz() As Decimal
            Get
                Return Me._Tp_Fr_Proz
            End Get
            Set
                ' Object.Equals compares the boxed Decimals by numeric value. Setting 1.00 when
                ' 1.0 is stored therefore counts as no change and raises nothing, even though the
                ' scale differs.
                If Object.Equals(Me.Tp_Fr_Proz, value) Then
                    Return
                End If
                
                Me._Tp_Fr_Proz = value
                Me.OnTp_Fr_ProzChanged()
                Me.OnPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        Private Property __DetailsClass_IImplementation_Tp_Fr_Proz() As Decimal Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return Me.Tp_Fr_Proz
            End Get
            Set
                Me.Tp_Fr_Proz = value
            End Set
        End Property
        Private Sub OnTp_Fr_ProzChanged()
            Me.___OnPropertyChanged("Tp_Fr_Proz")
        End Sub
        
        ''' <summary>
        ''' Unlike the other scalars, this key has no details-interface member, so it can only be
        ''' set here or through the Subtotal setter.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarif01_Subtotal() As Integer
            Get
                Return Me._Tarif01_Subtotal
            End Get
            Set
                If Object.Equals(Me.Tarif01_Subtotal, value) Then
                    Return
                End If
                
                Me._Tarif01_Subtotal = value
                Me.OnTarif01_SubtotalChanged()
                Me.OnPropertyChanged("Tarif01_Subtotal")
            End Set
        End Property
        Private Sub OnTarif01_SubtotalChanged()
            Me.___OnPropertyChanged("Tarif01_Subtotal")
            ' The reference is also reported as changed, because a new key value can point to a
            ' different Subtotal entity. This report goes only to the base class, not to the
            ' PropertyChanged event.
            Me.___OnPropertyChanged("Subtotal")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarif01_MWST() As Integer
            Get
                Return Me._Tarif01_MWST
            End Get
            Set
                If Object.Equals(Me.Tarif01_MWST, value) Then
                    Return
                End If
                
                Me._Tarif01_MWST = value
                Me.OnTarif01_MWSTChanged()
                Me.OnPropertyChanged("Tarif01_MWST")
            End Set
        End Property
        Private Sub OnTarif01_MWSTChanged()
            Me.___OnPropertyChanged("Tarif01_MWST")
            ' Works like OnTarif01_SubtotalChanged: a new key also reports "MWST" to the base
            ' class.
            Me.___OnPropertyChanged("MWST")
        End Sub
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Subtotal() As LightSwitchApplication.Implementation.Subtotal
            Get
                ' This gives the EntityRef a chance to fill _Subtotal, through the setter lambda
                ' given in __Subtotal, before the field is read. Reading _Subtotal directly would
                ' skip that.
                Me.__Subtotal.EnsureValueInitialized()
                Return Me._Subtotal
            End Get
            Set
                ' The current value is read through the getter, not the field, so the comparison
                ' is made against the initialized reference. Assigning the same instance again
                ' returns with no side effects.
                Dim current As LightSwitchApplication.Implementation.Subtotal = Me.Subtotal
                If (current Is value) Then
                    Return
                End If
                
                ' Leaving the old parent happens in three steps. The field is cleared and the
                ' EntityRef is told, and only then is this item removed from the old entity's
                ' TarifSetItem collection, so at that moment this item already points to no
                ' parent.
                If (current Is Nothing = false) Then
                    Me._Subtotal = Nothing
                    Me.__Subtotal.OnValueSet()
                    current.TarifSetItem.Remove(Me)
                End If
                
                ' The integer key is kept in step only while ___Host is set. Otherwise only the
                ' reference changes and Tarif01_Subtotal keeps its old value.
                If (Me.___Host Is Nothing = false) Then
                    If (value Is Nothing = false) Then
                        Me.Tarif01_Subtotal = value.Id
                    Else
                        ' Nothing assigned to an Integer becomes 0, so clearing the reference sets
                        ' Tarif01_Subtotal to 0. That raises the key's own change events, plus the
                        ' extra "Subtotal" notification from OnTarif01_SubtotalChanged.
                        Me.Tarif01_Subtotal = Nothing
                    End If
                    
                End If
                
                ' The field is set only after the key is updated, and the EntityRef is told again.
                ' The new parent then receives this item through its Friend __TarifSetItem helper,
                ' which keeps the other side of the link in step.
                Me._Subtotal = value
                Me.__Subtotal.OnValueSet()
                If (value Is Nothing = false) Then
                    value.__TarifSetItem.Add(Me)
                End If
                
                ' "Subtotal" may already have gone to the base class through the key change above;
                ' here it is sent again, once to each channel.
                Me.___OnPropertyChanged("Subtotal")
                Me.OnPropertyChanged("Subtotal")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWST() As LightSwitchApplication.Implementation.MWST
            Get
                ' Same pattern as Subtotal, but tied to the key Tarif01_MWST and the MWST entity's
                ' collections.
                Me.__MWST.EnsureValueInitialized()
                Return Me._MWST
            End Get
            Set
                Dim current As LightSwitchApplication.Implementation.MWST = Me.MWST
                If (current Is value) Then
                    Return
                End If
                
                If (current Is Nothing = false) Then
                    Me._MWST = Nothing
                    Me.__MWST.OnValueSet()
                    current.TarifSetItem.Remove(Me)
                End If
                
                ' As with Subtotal, the key follows the reference only while ___Host is set;
                ' clearing the reference writes 0 to Tarif01_MWST.
                If (Me.___Host Is Nothing = false) Then
                    If (value Is Nothing = false) Then
                        Me.Tarif01_MWST = value.Id
                    Else
                        Me.Tarif01_MWST = Nothing
                    End If
                    
                End If
                
                Me._MWST = value
                Me.__MWST.OnValueSet()
                If (value Is Nothing = false) Then
                    value.__TarifSetItem.Add(Me)
                End If
                
                Me.___OnPropertyChanged("MWST")
                Me.OnPropertyChanged("MWST")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifChildSetItem() As System.Data.Services.Client.DataServiceCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem)
            Get
                ' This initializes the collection through the EntityRefCollection helper before
                ' the backing collection is returned.
                Me.__TarifChildSetItem.EnsureValueInitialized()
                Return Me._TarifChildSetItem
            End Get
            Set
                ' Only the field is replaced, and only the PropertyChanged event is raised. The
                ' EntityRefCollection reads the field through a lambda, so it sees the new
                ' collection the next time it is used.
                Me._TarifChildSetItem = value
                Me.OnPropertyChanged("TarifChildSetItem")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden backing field Visual Basic creates for the event.
            ' The event is raised only when at least one handler is attached, and subclasses may
            ' override this method to act on every change.
            If (Me.PropertyChangedEvent Is Nothing = false) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
            
        End Sub
        
        ''' <summary>
        ''' This stays Nothing until __Subtotal is first read; the helper is created on demand.
        ''' </summary>
        Private ___Subtotal As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Subtotal)
        
        Private ReadOnly Property __Subtotal() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Subtotal)
            Get
                If (Me.___Subtotal Is Nothing) Then
                    ' The EntityRef gets this entity, the navigation name "Subtotal", and the key
                    ' property Tarif01_Subtotal it depends on. It also gets a match rule and a
                    ' getter and setter for _Subtotal. The rule reads Tarif01_Subtotal on every
                    ' call, so with a key of 7 it accepts a Subtotal whose Id is 7, and it follows
                    ' later key changes.
                    Me.___Subtotal = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Subtotal)(Me, "Subtotal", New String() {"Tarif01_Subtotal"}, Function(e) Object.Equals(e.Id, Me.Tarif01_Subtotal), Function() Me._Subtotal, Sub(e) Me._Subtotal = e)
                End If
                
                Return Me.___Subtotal
            End Get
        End Property
        
        Private Property __DetailsClass_IImplementation_Subtotal() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set
                ' The cast requires a Subtotal instance or Nothing; Nothing clears the reference
                ' through the normal setter path.
                Me.Subtotal = CType(value,LightSwitchApplication.Implementation.Subtotal)
            End Set
        End Property
        
        Private ___MWST As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)
        
        Private ReadOnly Property __MWST() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)
            Get
                If (Me.___MWST Is Nothing) Then
                    ' Mirrors __Subtotal. With Tarif01_MWST equal to 3, an MWST whose Id is 3
                    ' matches.
                    Me.___MWST = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.MWST)(Me, "MWST", New String() {"Tarif01_MWST"}, Function(e) Object.Equals(e.Id, Me.Tarif01_MWST), Function() Me._MWST, Sub(e) Me._MWST = e)
                End If
                
                Return Me.___MWST
            End Get
        End Property
        
        Private Property __DetailsClass_IImplementation_MWST() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set
                Me.MWST = CType(value,LightSwitchApplication.Implementation.MWST)
            End Set
        End Property
        
        Private ___TarifChildSetItem As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem)
        
        Friend ReadOnly Property __TarifChildSetItem() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem)
            Get
                If (Me.___TarifChildSetItem Is Nothing) Then
                    ' Friend, so that other entity classes in the assembly can reach this helper,
                    ' just as the Subtotal setter here uses value.__TarifSetItem. A child belongs
                    ' to this item when its TarifChild01_Tarif01 equals this item's Id; with Id
                    ' 12, children whose key is 12 match. The collection is read through a lambda,
                    ' so a replaced collection is picked up.
                    Me.___TarifChildSetItem = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LightSwitchApplication.Implementation.TarifChildSetItem)(Me, "TarifChildSetItem", Function() Me._TarifChildSetItem, Function(e) Object.Equals(e.TarifChild01_Tarif01, Me.Id))
                End If
                
                Return Me.___TarifChildSetItem
            End Get
        End Property
        
        Private ReadOnly Property __DetailsClass_IImplementation_TarifChildSetItem() As System.Collections.IEnumerable Implements LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.TarifChildSetItem
            Get
                ' Going through the public getter means the collection is initialized before it is
                ' handed to the interface caller.
                Return Me.TarifChildSetItem
            End Get
        End Property
    End Class
End Namespace
