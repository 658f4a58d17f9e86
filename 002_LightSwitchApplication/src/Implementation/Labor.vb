' Holds one row of the LaborSet entity set, keyed on Id, and exposes it both to data binding
' through INotifyPropertyChanged and to the LightSwitch runtime through
' Labor.DetailsClass.IImplementation. Each scalar setter ignores a value equal to the current one,
' stores the field, runs a private On...Changed helper that calls the inherited
' ___OnPropertyChanged, and then raises PropertyChanged. The two reference properties, MWST and
' Subtotal, are kept in step with their integer key fields Table1Item_MWST and Table1Item_Subtotal
' and with the Labor01 collections on the referenced entities. EntityRef and EntityRefCollection
' wrappers are created on first use and match related rows by key. The explicit interface members
' forward to the public properties, so runtime writes and binding writes go through the same
' checks and notifications.
Namespace Implementation

    ''' <summary>
    ''' DataServiceKey names Id as the key and EntitySet names LaborSet as the set these instances
    ''' belong to. The data contract namespace must match the one the service serializes with, or
    ''' members will not map during serialization.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     System.Data.Services.Common.EntitySetAttribute("LaborSet"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class Labor
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Labor.DetailsClass.IImplementation
        
        ''' <summary>
        ''' Backing field for Id. CreateLabor and the interface property both write it only through
        ''' the Id setter, so notifications always accompany a change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' Backing field for RowVersion. The getter hands out a clone, so a caller that edits the
        ''' returned array leaves this field unchanged.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Laborcode As String
        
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
        
        ''' <summary>
        ''' Key of the referenced MWST. The MWST setter writes it only while ___Host is set, and
        ''' writes 0 when the reference is cleared.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Table1Item_MWST As Integer
        
        ''' <summary>
        ''' Key of the referenced Subtotal, maintained by the Subtotal setter in the same way as
        ''' Table1Item_MWST.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Table1Item_Subtotal As Integer
        
        ''' <summary>
        ''' Referenced MWST entity. It is read and written directly by the lambdas given to the
        ''' EntityRef in __MWST, as well as by the MWST property.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWST As MWST
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Subtotal As Subtotal
        
        ''' <summary>
        ''' Child collection. The constructor fills it, so it is not Nothing unless the
        ''' LaborChildSetItem setter stores Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LaborChildSetItem As System.Data.Services.Client.DataServiceCollection(Of LaborChildSetItem)
        
        ''' <summary>
        ''' Created lazily by the __MWST property. Code should go through that property rather than
        ''' read this field, which stays Nothing until first use.
        ''' </summary>
        Private ___MWST As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
        
        Private ___Subtotal As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
        
        ''' <summary>
        ''' Created lazily by __LaborChildSetItem, the same way ___MWST is created by __MWST.
        ''' </summary>
        Private ___LaborChildSetItem As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChildSetItem)
        
        Public Sub New()
            MyBase.New
            ' The collection is built with no context and TrackingMode.None, so the collection
            ' itself does not report adds or removes to a data service context.
            Me._LaborChildSetItem = New System.Data.Services.Client.DataServiceCollection(Of LaborChildSetItem)(Nothing, System.Data.Services.Client.TrackingMode.None)
        End Sub
        
        ''' <summary>
        ''' Assigns each argument through its property setter, so change helpers run in order. A
        ''' value equal to the default, such as ID 0, a Nothing string or tp_Fr_Proz 0, makes the
        ''' setter return early with no notification. The Leistung_ properties are not set and stay
        ''' Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateLabor(ID As Integer, rowVersion As Byte(), erfassungscode As String, laborcode As String, tp_Position As String, tp_Fr_Proz As Decimal, table1Item_MWST As Integer, table1Item_Subtotal As Integer) As Labor
            Dim entity As Labor = New Labor()
            entity.Id = ID
            entity.RowVersion = rowVersion
            entity.Erfassungscode = erfassungscode
            entity.Laborcode = laborcode
            entity.Tp_Position = tp_Position
            entity.Tp_Fr_Proz = tp_Fr_Proz
            entity.Table1Item_MWST = table1Item_MWST
            entity.Table1Item_Subtotal = table1Item_Subtotal
            Return entity
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Object.Equals compares the boxed Integer values, so setting Id from 4 to 4
                ' returns here without raising either notification.
                If (Object.Equals(Me.Id, value) = true) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' A stored Nothing is returned as Nothing. Any other value is copied with Clone so
                ' the stored array cannot be changed from outside.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If (StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = true) Then
                    Return
                End If
                ' The incoming array reference itself is stored, so a caller that keeps and later
                ' edits the array it passed in changes the stored version.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode() As String
            Get
                Return Me._Erfassungscode
            End Get
            Set(ByVal value As String)
                ' Object.Equals on strings compares by content and treats two Nothing values as
                ' equal, so assigning an equal string raises nothing.
                If (Object.Equals(Me.Erfassungscode, value) = true) Then
                    Return
                End If
                Me._Erfassungscode = value
                Me.OnErfassungscodeChanged
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Laborcode() As String
            Get
                Return Me._Laborcode
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Laborcode, value) = true) Then
                    Return
                End If
                Me._Laborcode = value
                Me.OnLaborcodeChanged
                Me.OnPropertyChanged("Laborcode")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_D() As String
            Get
                Return Me._Leistung_D
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Leistung_D, value) = true) Then
                    Return
                End If
                Me._Leistung_D = value
                Me.OnLeistung_DChanged
                Me.OnPropertyChanged("Leistung_D")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_F() As String
            Get
                Return Me._Leistung_F
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Leistung_F, value) = true) Then
                    Return
                End If
                Me._Leistung_F = value
                Me.OnLeistung_FChanged
                Me.OnPropertyChanged("Leistung_F")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_I() As String
            Get
                Return Me._Leistung_I
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Leistung_I, value) = true) Then
                    Return
                End If
                Me._Leistung_I = value
                Me.OnLeistung_IChanged
                Me.OnPropertyChanged("Leistung_I")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_E() As String
            Get
                Return Me._Leistung_E
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Leistung_E, value) = true) Then
                    Return
                End If
                Me._Leistung_E = value
                Me.OnLeistung_EChanged
                Me.OnPropertyChanged("Leistung_E")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Position() As String
            Get
                Return Me._Tp_Position
            End Get
            Set(ByVal value As String)
                If (Object.Equals(Me.Tp_Position, value) = true) Then
                    Return
                End If
                Me._Tp_Position = value
                Me.OnTp_PositionChanged
                Me.OnPropertyChanged("Tp_Position")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Fr_Proz() As Decimal
            Get
                Return Me._Tp_Fr_Proz
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale: with 1.0 stored, assigning 1.00 counts as equal
                ' and returns here, so a change of scale alone is never stored or announced.
                If (Object.Equals(Me.Tp_Fr_Proz, value) = true) Then
                    Return
                End If
                Me._Tp_Fr_Proz = value
                Me.OnTp_Fr_ProzChanged
                Me.OnPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Table1Item_MWST() As Integer
            Get
                Return Me._Table1Item_MWST
            End Get
            Set(ByVal value As Integer)
                ' A direct assignment of the key also triggers OnTable1Item_MWSTChanged, which
                ' announces MWST as well, so listeners on the reference hear about the key change.
                If (Object.Equals(Me.Table1Item_MWST, value) = true) Then
                    Return
                End If
                Me._Table1Item_MWST = value
                Me.OnTable1Item_MWSTChanged
                Me.OnPropertyChanged("Table1Item_MWST")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Table1Item_Subtotal() As Integer
            Get
                Return Me._Table1Item_Subtotal
            End Get
            Set(ByVal value As Integer)
                If (Object.Equals(Me.Table1Item_Subtotal, value) = true) Then
                    Return
                End If
                Me._Table1Item_Subtotal = value
                Me.OnTable1Item_SubtotalChanged
                Me.OnPropertyChanged("Table1Item_Subtotal")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWST() As MWST
            Get
                ' Lets the EntityRef initialize the reference before the field is read. The setter
                ' reads oldValue through this getter, so writes trigger initialization too.
                Me.__MWST.EnsureValueInitialized
                Return Me._MWST
            End Get
            Set(ByVal value As MWST)
                Dim oldValue as MWST = me.MWST
                ' Reference identity, not key equality, decides whether anything happens.
                ' Assigning the same instance again changes nothing and raises no events.
                If Object.ReferenceEquals(oldValue, value) Then
                    Return
                End If
                ' Detaching comes first: the field is cleared and the EntityRef told before this
                ' entity is removed from the old MWST's Labor01 collection.
                If oldValue IsNot Nothing Then
                    
                    Me._MWST = Nothing
                    Me.__MWST.OnValueSet
                    Call oldValue.Labor01.Remove(me)
                End If
                
                ' The key is synced only while the inherited ___Host is set. For example, a value
                ' with Id 7 sets Table1Item_MWST to 7, and Nothing sets it to 0. Each write runs
                ' the key setter with its own notifications. Without a host, the key field keeps
                ' its previous number.
                If Not (me.___Host Is Nothing) Then
                    If( value IsNot Nothing) Then
                        Me.Table1Item_MWST = value.Id
                    Else
                        Me.Table1Item_MWST = 0
                    End If
                End If
                
                ' Attaching mirrors detaching: store, tell the EntityRef, then add this entity
                ' through the Friend __Labor01 wrapper on the new MWST. Removal above went through
                ' the public Labor01 collection.
                Me._MWST = value
                Me.__MWST.OnValueSet
                If (value IsNot Nothing) Then
                    value.__Labor01.Add(me)
                End If
                
                ' The runtime notification is raised before the binding event, the same order the
                ' scalar setters follow through their On...Changed helpers.
                Me.___OnPropertyChanged("MWST")
                Me.OnPropertyChanged("MWST")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Subtotal() As Subtotal
            Get
                Me.__Subtotal.EnsureValueInitialized
                Return Me._Subtotal
            End Get
            Set(ByVal value As Subtotal)
                ' Follows the same steps as the MWST setter, with Table1Item_Subtotal as the key.
                ' A Subtotal with Id 3 sets that key to 3 while a host is present, and clearing
                ' the reference sets it to 0.
                Dim oldValue as Subtotal = me.Subtotal
                If Object.ReferenceEquals(oldValue, value) Then
                    Return
                End If
                If oldValue IsNot Nothing Then
                    
                    Me._Subtotal = Nothing
                    Me.__Subtotal.OnValueSet
                    Call oldValue.Labor01.Remove(me)
                End If
                
                If Not (me.___Host Is Nothing) Then
                    If( value IsNot Nothing) Then
                        Me.Table1Item_Subtotal = value.Id
                    Else
                        Me.Table1Item_Subtotal = 0
                    End If
                End If
                
                Me._Subtotal = value
                Me.__Subtotal.OnValueSet
                If (value IsNot Nothing) Then
                    value.__Labor01.Add(me)
                End If
                
                Me.___OnPropertyChanged("Subtotal")
                Me.OnPropertyChanged("Subtotal")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LaborChildSetItem() As System.Data.Services.Client.DataServiceCollection(Of LaborChildSetItem)
            Get
                ' Each read asks the EntityRefCollection to initialize its contents before the
                ' field is returned.
                Me.__LaborChildSetItem.EnsureValueInitialized
                Return Me._LaborChildSetItem
            End Get
            Set(ByVal value As System.Data.Services.Client.DataServiceCollection(Of LaborChildSetItem))
                ' Unlike the other setters, there is no equality check and no ___OnPropertyChanged
                ' call, so any assignment raises PropertyChanged. The wrapper reads the field
                ' through a lambda, so it sees the new collection.
                Me._LaborChildSetItem = value
                Me.OnPropertyChanged("LaborChildSetItem")
            End Set
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The handler is copied into a local first, so a subscriber removed between the
            ' Nothing check and Invoke cannot cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged.Invoke(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        '';<summary>
        '' Executes when the value of the ''Table1Item_MWST'' property has changed.
        '';</summary>
        Private Sub OnTable1Item_MWSTChanged()
            ' Announces both the key and the MWST reference, because a new key can point at a
            ' different MWST row.
            Me.___OnPropertyChanged("Table1Item_MWST")
            Me.___OnPropertyChanged("MWST")
        End Sub
        
        '';<summary>
        '' Executes when the value of the ''Table1Item_Subtotal'' property has changed.
        '';</summary>
        Private Sub OnTable1Item_SubtotalChanged()
            ' Announces both the key and the Subtotal reference, for the same reason as the MWST
            ' pair.
            Me.___OnPropertyChanged("Table1Item_Subtotal")
            Me.___OnPropertyChanged("Subtotal")
        End Sub
        
        ''' <summary>
        ''' Forwards to the public Id property, so writes from the runtime get the same equality
        ''' check and notifications as writes from bindings.
        ''' </summary>
        Private Property IImplementationId As Integer Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Id'' property has changed.
        '';</summary>
        Private Sub OnIdChanged()
            ' Only the runtime notification is raised here. The Id setter raises PropertyChanged
            ' itself after calling this helper.
            Me.___OnPropertyChanged("Id")
        End Sub
        
        ''' <summary>
        ''' Passes through the public RowVersion property, so reads return a clone and writes are
        ''' compared by content.
        ''' </summary>
        Private Property IImplementationRowVersion As Byte() Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''RowVersion'' property has changed.
        '';</summary>
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        Private Property IImplementationErfassungscode As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Erfassungscode'' property has changed.
        '';</summary>
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
        
        Private Property IImplementationLaborcode As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Laborcode
            Get
                Return Me.Laborcode
            End Get
            Set
                Me.Laborcode = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Laborcode'' property has changed.
        '';</summary>
        Private Sub OnLaborcodeChanged()
            Me.___OnPropertyChanged("Laborcode")
        End Sub
        
        Private Property IImplementationLeistung_D As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Leistung_D'' property has changed.
        '';</summary>
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub
        
        Private Property IImplementationLeistung_F As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set
                Me.Leistung_F = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Leistung_F'' property has changed.
        '';</summary>
        Private Sub OnLeistung_FChanged()
            Me.___OnPropertyChanged("Leistung_F")
        End Sub
        
        Private Property IImplementationLeistung_I As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set
                Me.Leistung_I = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Leistung_I'' property has changed.
        '';</summary>
        Private Sub OnLeistung_IChanged()
            Me.___OnPropertyChanged("Leistung_I")
        End Sub
        
        Private Property IImplementationLeistung_E As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set
                Me.Leistung_E = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Leistung_E'' property has changed.
        '';</summary>
        Private Sub OnLeistung_EChanged()
            Me.___OnPropertyChanged("Leistung_E")
        End Sub
        
        Private Property IImplementationTp_Position As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Tp_Position
            Get
                Return Me.Tp_Position
            End Get
            Set
                Me.Tp_Position = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Tp_Position'' property has changed.
        '';</summary>
        Private Sub OnTp_PositionChanged()
            Me.___OnPropertyChanged("Tp_Position")
        End Sub
        
        Private Property IImplementationTp_Fr_Proz As Decimal Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return Me.Tp_Fr_Proz
            End Get
            Set
                Me.Tp_Fr_Proz = value
            End Set
        End Property
        
        '';<summary>
        '' Executes when the value of the ''Tp_Fr_Proz'' property has changed.
        '';</summary>
        Private Sub OnTp_Fr_ProzChanged()
            Me.___OnPropertyChanged("Tp_Fr_Proz")
        End Sub
        
        ''' <summary>
        ''' The setter casts the incoming entity to MWST, so an object of another type throws
        ''' InvalidCastException. Nothing passes the cast and clears the reference through the MWST
        ''' setter.
        ''' </summary>
        Private Property IImplementationMWST As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set
                Me.MWST = CType(value,MWST)
            End Set
        End Property
        
        ''' <summary>
        ''' Creates the EntityRef on first access, so code that reaches the wrapper only through
        ''' this property never sees Nothing.
        ''' </summary>
        Private ReadOnly Property __MWST As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)
            Get
                If (Me.___MWST Is Nothing) Then
                    ' The EntityRef is given the owner, the navigation name, the key property
                    ' list, a match predicate, and get and set lambdas over _MWST. The predicate
                    ' reads Table1Item_MWST each time it runs, so with the key at 5 it accepts the
                    ' MWST whose Id is 5. After the key changes, it matches the new row.
                    Me.___MWST = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of MWST)(Me, "MWST", New String() {"Table1Item_MWST"}, Function (e) (Object.Equals(e.Id, Me.Table1Item_MWST) = true), Function () Me._MWST, Sub (value) Me._MWST = value)
                End If
                Return Me.___MWST
            End Get
        End Property
        
        ''' <summary>
        ''' Casts and forwards like IImplementationMWST, with Subtotal as the target type.
        ''' </summary>
        Private Property IImplementationSubtotal As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set
                Me.Subtotal = CType(value,Subtotal)
            End Set
        End Property
        
        Private ReadOnly Property __Subtotal As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)
            Get
                If (Me.___Subtotal Is Nothing) Then
                    ' The same construction as __MWST, with a predicate that accepts the Subtotal
                    ' whose Id equals the current Table1Item_Subtotal.
                    Me.___Subtotal = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Subtotal)(Me, "Subtotal", New String() {"Table1Item_Subtotal"}, Function (e) (Object.Equals(e.Id, Me.Table1Item_Subtotal) = true), Function () Me._Subtotal, Sub (value) Me._Subtotal = value)
                End If
                Return Me.___Subtotal
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only for the runtime: it returns the collection as a plain IEnumerable, after the
        ''' getter has run EnsureValueInitialized.
        ''' </summary>
        Private ReadOnly Property IImplementationLaborChildSetItem As System.Collections.IEnumerable Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.LaborChildSetItem
            Get
                Return Me.LaborChildSetItem
            End Get
        End Property
        
        ''' <summary>
        ''' Friend scope makes the wrapper reachable from other types in the same assembly, in the
        ''' way this class reaches __Labor01 on MWST and Subtotal.
        ''' </summary>
        Friend ReadOnly Property __LaborChildSetItem As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChildSetItem)
            Get
                If (Me.___LaborChildSetItem Is Nothing) Then
                    ' The predicate reads Id when it runs and accepts a child whose
                    ' LaborChild01_Labor01 equals it. With Id 12, only children whose
                    ' LaborChild01_Labor01 is 12 match.
                    Me.___LaborChildSetItem = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of LaborChildSetItem)(Me, "LaborChildSetItem", Function () Me._LaborChildSetItem, Function (e) (Object.Equals(e.LaborChild01_Labor01, Me.Id) = true))
                End If
                Return Me.___LaborChildSetItem
            End Get
        End Property
    End Class
End Namespace
