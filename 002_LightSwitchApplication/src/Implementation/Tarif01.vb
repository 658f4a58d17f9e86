' Defines the client-side entity for a Tarif01 record: its scalar fields, foreign keys to an MWST
' and a Subtotal record, and a collection of TarifChild01 children. Each scalar setter ignores a
' value equal to the current one. Otherwise it stores the value, calls a private On…Changed hook
' that notifies the entity base class, and then raises this class's own PropertyChanged event. The
' two reference setters keep the key field, the cached related object and the related object's
' inverse collection in step. Lazily created EntityRef and EntityRefCollection helpers fill the
' references and the child collection on first read. The private Implements_ members expose the
' same properties through DetailsClass.IImplementation by delegating to the public ones, so
' interface writes run the same setter logic.
Option Strict Off
Option Explicit On


Namespace Implementation

    ''' <summary>
    ''' The data contract namespace, the key property "Id" and the entity set name "Tarif01Set" tie
    ''' this class to the data service's wire format. Renaming Id or the set breaks that mapping.
    ''' DebuggerNonUserCode makes the debugger step over these members.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     System.Data.Services.Common.EntitySetAttribute("Tarif01Set"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class Tarif01
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation
        
        #Region "Factory Method"
        
        ''' <summary>
        ''' Each argument is assigned through its public setter, so a value equal to the type
        ''' default causes no notification. For example, an ID of 0 matches the initial _Id of 0,
        ''' and the Id setter returns early. Leistung_F, Leistung_I and Leistung_E are not
        ''' parameters and stay Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTarif01(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal erfassungscode As String, ByVal tarifcode As String, ByVal leistung_D As String, ByVal tp_Position As String, ByVal tp_Fr_Proz As Decimal, ByVal tarif01_MWST As Integer, ByVal tarif01_Subtotal As Integer) As Tarif01
            Dim tarif01 As Tarif01 = New Tarif01()
            tarif01.Id = ID
            tarif01.RowVersion = rowVersion
            tarif01.Erfassungscode = erfassungscode
            tarif01.Tarifcode = tarifcode
            tarif01.Leistung_D = leistung_D
            tarif01.Tp_Position = tp_Position
            tarif01.Tp_Fr_Proz = tp_Fr_Proz
            tarif01.Tarif01_MWST = tarif01_MWST
            tarif01.Tarif01_Subtotal = tarif01_Subtotal
            Return tarif01
        End Function
        
        #End Region
        
        #Region "Primitive Properties"
        
        ''' <summary>
        ''' Every scalar property follows this pattern: compare, store, call the base-class hook,
        ''' then raise PropertyChanged. Both notification channels fire only when the value really
        ''' differs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals boxes both integers and compares their values, so writing 5 over 5
                ' returns here without any event.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' The getter hands out a copy of the stored array, so a caller that edits the returned
        ''' bytes does not change the entity's concurrency token.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' A missing version stays Nothing rather than becoming an empty array.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        ''' <summary>
        ''' Object.Equals on strings is ordinal and case-sensitive. "abc" over "ABC" counts as a
        ''' change, and so does "" over Nothing, because Nothing and an empty string are not equal
        ''' here.
        ''' </summary>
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
                Me.OnErfassungscodeChanged
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
        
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
                Me.OnTarifcodeChanged
                Me.OnPropertyChanged("Tarifcode")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarifcode As String
        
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
                Me.OnLeistung_DChanged
                Me.OnPropertyChanged("Leistung_D")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_D As String
        
        ''' <summary>
        ''' The factory does not set this field or the two that follow, so a new entity starts with
        ''' them as Nothing.
        ''' </summary>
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
                Me.OnLeistung_FChanged
                Me.OnPropertyChanged("Leistung_F")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_F As String
        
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
                Me.OnLeistung_IChanged
                Me.OnPropertyChanged("Leistung_I")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_I As String
        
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
                Me.OnLeistung_EChanged
                Me.OnPropertyChanged("Leistung_E")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_E As String
        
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
                Me.OnTp_PositionChanged
                Me.OnPropertyChanged("Tp_Position")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Position As String
        
        ''' <summary>
        ''' Decimal equality compares numeric value, not scale. Writing 1.00 over a stored 1.0
        ''' returns early, keeps the old representation and raises nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Fr_Proz() As Decimal
            Get
                Return Me._Tp_Fr_Proz
            End Get
            Set
                If Object.Equals(Me.Tp_Fr_Proz, value) Then
                    Return
                End If
                Me._Tp_Fr_Proz = value
                Me.OnTp_Fr_ProzChanged
                Me.OnPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Fr_Proz As Decimal
        
        ''' <summary>
        ''' Holds the Id of the related MWST record. The MWST reference property writes this value
        ''' and also resolves the related record by matching against it.
        ''' </summary>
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
                Me.OnTarif01_MWSTChanged
                Me.OnPropertyChanged("Tarif01_MWST")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01_MWST As Integer
        ''' <summary>
        ''' Because the MWST reference is resolved by matching this key, both names are announced to
        ''' the base class. Anything bound to the MWST reference then refreshes when only the key
        ''' changes.
        ''' </summary>
        Private Sub OnTarif01_MWSTChanged()
            Me.___OnPropertyChanged("Tarif01_MWST")
            Me.___OnPropertyChanged("MWST")
        End Sub
        
        ''' <summary>
        ''' Foreign key for the Subtotal reference. It is kept in step by the Subtotal setter in the
        ''' same way that Tarif01_MWST is kept in step by MWST.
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
                Me.OnTarif01_SubtotalChanged
                Me.OnPropertyChanged("Tarif01_Subtotal")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01_Subtotal As Integer
        ''' <summary>
        ''' As with Tarif01_MWST, a key change also announces the dependent "Subtotal" reference to
        ''' the base class.
        ''' </summary>
        Private Sub OnTarif01_SubtotalChanged()
            Me.___OnPropertyChanged("Tarif01_Subtotal")
            Me.___OnPropertyChanged("Subtotal")
        End Sub
        
        #Region "IImplementation Members:"
        
        ''' <summary>
        ''' Each interface member simply forwards to the public property. Writes through the
        ''' interface therefore get the same equality check and both notifications as direct writes.
        ''' </summary>
        Private Property Implements_Id() As Integer Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' This hook and the ones like it notify only the base-class channel. The PropertyChanged
        ''' event is raised separately by the calling setter.
        ''' </summary>
        Private Sub OnIdChanged()
            MyBase.___OnPropertyChanged("Id")
        End Sub
        
        ''' <summary>
        ''' Reads through the interface also go through the public getter, so they receive a copy of
        ''' the version bytes.
        ''' </summary>
        Private Property Implements_RowVersion() As Byte() Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Sub OnRowVersionChanged()
            MyBase.___OnPropertyChanged("RowVersion")
        End Sub
        
        Private Property Implements_Erfassungscode() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        
        Private Sub OnErfassungscodeChanged()
            MyBase.___OnPropertyChanged("Erfassungscode")
        End Sub
        
        Private Property Implements_Tarifcode() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set
                Me.Tarifcode = value
            End Set
        End Property
        
        Private Sub OnTarifcodeChanged()
            MyBase.___OnPropertyChanged("Tarifcode")
        End Sub
        
        Private Property Implements_Leistung_D() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        
        Private Sub OnLeistung_DChanged()
            MyBase.___OnPropertyChanged("Leistung_D")
        End Sub
        
        Private Property Implements_Leistung_F() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set
                Me.Leistung_F = value
            End Set
        End Property
        
        Private Sub OnLeistung_FChanged()
            MyBase.___OnPropertyChanged("Leistung_F")
        End Sub
        
        Private Property Implements_Leistung_I() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set
                Me.Leistung_I = value
            End Set
        End Property
        
        Private Sub OnLeistung_IChanged()
            MyBase.___OnPropertyChanged("Leistung_I")
        End Sub
        
        Private Property Implements_Leistung_E() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set
                Me.Leistung_E = value
            End Set
        End Property
        
        Private Sub OnLeistung_EChanged()
            MyBase.___OnPropertyChanged("Leistung_E")
        End Sub
        
        Private Property Implements_Tp_Position() As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tp_Position
            Get
                Return Me.Tp_Position
            End Get
            Set
                Me.Tp_Position = value
            End Set
        End Property
        
        Private Sub OnTp_PositionChanged()
            MyBase.___OnPropertyChanged("Tp_Position")
        End Sub
        
        Private Property Implements_Tp_Fr_Proz() As Decimal Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return Me.Tp_Fr_Proz
            End Get
            Set
                Me.Tp_Fr_Proz = value
            End Set
        End Property
        
        Private Sub OnTp_Fr_ProzChanged()
            MyBase.___OnPropertyChanged("Tp_Fr_Proz")
        End Sub
        
        #End Region
        
        #End Region
        
        #Region "Association Properties"
        
        ''' <summary>
        ''' The getter first lets the EntityRef populate _MWST from the current key, then returns
        ''' the cached object, which may be Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWST() As MWST
            Get
                Me.__MWST.EnsureValueInitialized
                Return Me._MWST
            End Get
            Set
                ' Reading through the getter ensures the previous reference has been resolved
                ' before it is compared and detached.
                Dim previous As LightSwitchApplication.Implementation.MWST = Me.MWST
                ' Comparison is by reference: assigning the same object instance again changes
                ' nothing and raises nothing.
                If (previous Is value) Then
                    Return
                End If
                ' The old related object is detached first. The field is cleared and the EntityRef
                ' informed before this entity leaves the old record's Tarif01Collection, so the
                ' old side no longer sees it.
                If (Not (previous) Is Nothing) Then
                    Me._MWST = Nothing
                    Me.__MWST.OnValueSet
                    previous.Tarif01Collection.Remove(Me)
                End If
                ' The key is synced only when a host is attached. On a detached entity only the
                ' object reference changes and Tarif01_MWST keeps its old value.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        ' With a host, assigning an MWST whose Id is 7 sets Tarif01_MWST to 7.
                        ' That write raises its own notifications for both "Tarif01_MWST" and
                        ' "MWST".
                        Me.Tarif01_MWST = value.Id
                    Else
                        ' CType(Nothing, Integer) is 0, so clearing the reference sets the key to
                        ' 0.
                        Me.Tarif01_MWST = CType(Nothing,Integer)
                    End If
                End If
                ' The new object is cached and the EntityRef told, so the next getter call returns
                ' it instead of resolving it again by key.
                Me._MWST = value
                Me.__MWST.OnValueSet
                If (Not (value) Is Nothing) Then
                    ' The inverse side is updated through the related record's internal collection
                    ' helper, so this entity appears under the new MWST.
                    value.__Tarif01Collection.Add(Me)
                End If
                ' Both channels announce the reference change, in addition to any key
                ' notifications raised above.
                Me.___OnPropertyChanged("MWST")
                Me.OnPropertyChanged("MWST")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWST As MWST
        
        ''' <summary>
        ''' The interface passes an untyped entity, and the cast to MWST throws if another entity
        ''' type is supplied. Nothing passes through and clears the reference.
        ''' </summary>
        Private Property Implements_MWST() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set
                Me.MWST = CType(value,LightSwitchApplication.Implementation.MWST)
            End Set
        End Property
        ''' <summary>
        ''' Created on first use so that the lambdas capture this instance.
        ''' </summary>
        Private ReadOnly Property __MWST() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
            Get
                If (Me.___MWST Is Nothing) Then
                    ' The arguments are this entity, the reference name, a one-element array
                    ' naming the key property it depends on, a predicate that matches a candidate
                    ' whose Id equals Tarif01_MWST, and a getter and setter over the _MWST field.
                    Me.___MWST = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)(Me, "MWST", New String(0) {"Tarif01_MWST"}, Function(e) Object.Equals(e.Id, Me.Tarif01_MWST), Function() Me._MWST, Sub(e) Me._MWST = e)
                End If
                Return Me.___MWST
            End Get
        End Property
        Private ___MWST As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
        
        ''' <summary>
        ''' Same structure as MWST: the getter resolves lazily, and the setter detaches the old
        ''' record, syncs Tarif01_Subtotal when hosted, caches the new record and updates both
        ''' sides.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Subtotal() As Subtotal
            Get
                Me.__Subtotal.EnsureValueInitialized
                Return Me._Subtotal
            End Get
            Set
                Dim previous As LightSwitchApplication.Implementation.Subtotal = Me.Subtotal
                If (previous Is value) Then
                    Return
                End If
                If (Not (previous) Is Nothing) Then
                    Me._Subtotal = Nothing
                    Me.__Subtotal.OnValueSet
                    previous.Tarif01Collection.Remove(Me)
                End If
                ' With a host, assigning a Subtotal with Id 3 sets Tarif01_Subtotal to 3.
                ' Assigning Nothing sets it to 0. Without a host, the key is left unchanged.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        Me.Tarif01_Subtotal = value.Id
                    Else
                        Me.Tarif01_Subtotal = CType(Nothing,Integer)
                    End If
                End If
                Me._Subtotal = value
                Me.__Subtotal.OnValueSet
                If (Not (value) Is Nothing) Then
                    value.__Tarif01Collection.Add(Me)
                End If
                Me.___OnPropertyChanged("Subtotal")
                Me.OnPropertyChanged("Subtotal")
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Subtotal As Subtotal
        
        Private Property Implements_Subtotal() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set
                Me.Subtotal = CType(value,LightSwitchApplication.Implementation.Subtotal)
            End Set
        End Property
        Private ReadOnly Property __Subtotal() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
            Get
                If (Me.___Subtotal Is Nothing) Then
                    ' The predicate matches a Subtotal whose Id equals Tarif01_Subtotal. The
                    ' getter and setter give the helper access to the cached _Subtotal field.
                    Me.___Subtotal = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)(Me, "Subtotal", New String(0) {"Tarif01_Subtotal"}, Function(e) Object.Equals(e.Id, Me.Tarif01_Subtotal), Function() Me._Subtotal, Sub(e) Me._Subtotal = e)
                End If
                Return Me.___Subtotal
            End Get
        End Property
        Private ___Subtotal As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
        
        ''' <summary>
        ''' The getter lets the EntityRefCollection fill the collection before returning it. The
        ''' setter replaces the collection outright and raises only the PropertyChanged event, not
        ''' the base-class notification.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifChild01Collection() As System.Data.Services.Client.DataServiceCollection(Of TarifChild01)
            Get
                Me.__TarifChild01Collection.EnsureValueInitialized
                Return Me._TarifChild01Collection
            End Get
            Set
                Me._TarifChild01Collection = value
                Me.OnPropertyChanged("TarifChild01Collection")
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty collection created without a context and with tracking mode None, so
        ''' the collection itself does not track entity changes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifChild01Collection As System.Data.Services.Client.DataServiceCollection(Of TarifChild01) = New System.Data.Services.Client.DataServiceCollection(Of TarifChild01)(Nothing, System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Exposed to the interface read-only as a plain IEnumerable, so callers through the
        ''' interface cannot replace the collection.
        ''' </summary>
        Private ReadOnly Property Implements_TarifChild01Collection() As System.Collections.IEnumerable Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.TarifChild01Collection
            Get
                Return Me.TarifChild01Collection
            End Get
        End Property
        
        ''' <summary>
        ''' Friend scope lets other classes in the assembly update this collection directly, in the
        ''' same way the MWST setter adds to value.__Tarif01Collection.
        ''' </summary>
        Friend ReadOnly Property __TarifChild01Collection() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifChild01)
            Get
                If (Me.___TarifChild01Collection Is Nothing) Then
                    ' A TarifChild01 belongs here when its TarifChild01_Tarif01 key equals this
                    ' entity's Id. Changing Id therefore changes which children match.
                    Me.___TarifChild01Collection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifChild01)(Me, "TarifChild01Collection", Function() Me._TarifChild01Collection, Function(e) Object.Equals(e.TarifChild01_Tarif01, Me.Id))
                End If
                Return Me.___TarifChild01Collection
            End Get
        End Property
        Private ___TarifChild01Collection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifChild01)
        
        #End Region
        
        ''' <summary>
        ''' The public change channel used by bindings. It is separate from the base-class
        ''' notifications sent by the On…Changed hooks.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a derived class can intercept every public change notification raised by
        ''' the setters in this class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the implicit backing delegate of the event. It is Nothing
            ' when no handler is attached, and in that case the event args are never created.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
