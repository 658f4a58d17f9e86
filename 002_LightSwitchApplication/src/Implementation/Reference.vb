' Defines the client-side entity classes TarifBlockDetail and Table1Item, each holding one row of
' its entity set, keyed by Id. Each scalar setter returns early when the new value equals the
' stored one. Otherwise it stores the value and notifies twice: first the inherited
' ___OnPropertyChanged through a private OnXChanged helper, then the public PropertyChanged event.
' Private IImplementation properties forward to the public ones, so writes through the details
' interface get the same checks. TarifBlockDetail also keeps its TarifBlock reference, its
' TarifBlockDetail_TarifBlock key and the block's detail collection in step through a lazily built
' EntityRef.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Runtime.Serialization
Imports System.Windows.Browser


Namespace Implementation
    
    ''' <summary>
    ''' The DataServiceKey and EntitySet attributes bind this class to the TarifBlockDetailSet
    ''' entity set with Id as the key, and the data contract namespace decides the names under which
    ''' its members are serialized.
    ''' </summary>
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     Global.System.Data.Services.Common.EntitySetAttribute("TarifBlockDetailSet"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class TarifBlockDetail
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation
        
        ''' <summary>
        ''' Builds a detail with its scalar values set but no TarifBlock; both the reference and the
        ''' TarifBlockDetail_TarifBlock key stay Nothing until assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTarifBlockDetail(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal erfassungsCode As String, ByVal allcode As String, ByVal anzahl As Decimal, ByVal bezeichnung As String, ByVal typ As String) As Global.LightSwitchApplication.Implementation.TarifBlockDetail
            Dim tarifBlockDetail As Global.LightSwitchApplication.Implementation.TarifBlockDetail = New Global.LightSwitchApplication.Implementation.TarifBlockDetail()
            ' Each assignment goes through the property setter, so a value equal to the field
            ' default raises nothing: passing ID 0 or a Nothing string skips the change
            ' notifications for that property on the new instance.
            tarifBlockDetail.Id = ID
            tarifBlockDetail.RowVersion = rowVersion
            tarifBlockDetail.ErfassungsCode = erfassungsCode
            tarifBlockDetail.Allcode = allcode
            tarifBlockDetail.Anzahl = anzahl
            tarifBlockDetail.Bezeichnung = bezeichnung
            tarifBlockDetail.Typ = typ
            Return tarifBlockDetail
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals boxes both integers and compares their values, so setting Id to 5
                ' when it already holds 5 returns before any notification.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' The getter hands out a copy, so a caller that changes bytes in the returned
                    ' array leaves the stored version untouched.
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
                ' The incoming array is stored as given, so only the getter's clone separates
                ' callers from the stored field.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ErfassungsCode() As String
            Get
                Return Me._ErfassungsCode
            End Get
            Set
                If Object.Equals(Me.ErfassungsCode, value) Then
                    Return
                End If
                Me._ErfassungsCode = value
                Me.OnErfassungsCodeChanged
                Me.OnPropertyChanged("ErfassungsCode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ErfassungsCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Allcode() As String
            Get
                Return Me._Allcode
            End Get
            Set
                If Object.Equals(Me.Allcode, value) Then
                    Return
                End If
                Me._Allcode = value
                Me.OnAllcodeChanged
                Me.OnPropertyChanged("Allcode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Allcode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Anzahl() As Decimal
            Get
                Return Me._Anzahl
            End Get
            Set
                ' Decimal equality compares numeric value and ignores scale, so assigning 1.00
                ' while 1.0 is stored counts as no change and the stored value keeps its scale of
                ' 1.0.
                If Object.Equals(Me.Anzahl, value) Then
                    Return
                End If
                Me._Anzahl = value
                Me.OnAnzahlChanged
                Me.OnPropertyChanged("Anzahl")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Anzahl As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                If Object.Equals(Me.Bezeichnung, value) Then
                    Return
                End If
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Typ() As String
            Get
                Return Me._Typ
            End Get
            Set
                If Object.Equals(Me.Typ, value) Then
                    Return
                End If
                Me._Typ = value
                Me.OnTypChanged
                Me.OnPropertyChanged("Typ")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Typ As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifBlockDetail_TarifBlock() As Global.System.Nullable(Of Integer)
            Get
                Return Me._TarifBlockDetail_TarifBlock
            End Get
            Set
                ' Comparing two nullable integers through Object.Equals treats two empty values as
                ' equal and an empty value as unequal to any number: going from Nothing to 3
                ' notifies, while 3 to 3 or Nothing to Nothing returns early.
                If Object.Equals(Me.TarifBlockDetail_TarifBlock, value) Then
                    Return
                End If
                ' Storing the key raises OnTarifBlockDetail_TarifBlockChanged, which also reports
                ' TarifBlock as changed, because the reference is resolved from this key.
                Me._TarifBlockDetail_TarifBlock = value
                Me.OnTarifBlockDetail_TarifBlockChanged
                Me.OnPropertyChanged("TarifBlockDetail_TarifBlock")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifBlockDetail_TarifBlock As Global.System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifBlock() As Global.LightSwitchApplication.Implementation.TarifBlock
            Get
                ' The EntityRef gets a chance to initialize the backing field before it is read,
                ' so the getter can return a block matched by the key even if none was assigned
                ' directly.
                Me.__TarifBlock.EnsureValueInitialized
                Return Me._TarifBlock
            End Get
            Set
                ' The previous value is read through the getter rather than the field, so the
                ' comparison and the removal below work against the initialized reference.
                Dim PreviousValue As Global.LightSwitchApplication.Implementation.TarifBlock = Me.TarifBlock
                If (PreviousValue Is value) Then
                    Return
                End If
                ' The detail is unlinked from its old block first: the field is cleared and the
                ' EntityRef told before the detail leaves the old block's
                ' TarifBlockDetailCollection.
                If (Not (PreviousValue) Is Nothing) Then
                    Me._TarifBlock = Nothing
                    Me.__TarifBlock.OnValueSet
                    PreviousValue.TarifBlockDetailCollection.Remove(Me)
                End If
                ' The key is written only when ___Host is set; otherwise only the reference and
                ' the collections change and TarifBlockDetail_TarifBlock keeps its old value.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        ' Example: moving a detail from block 4 to block 9 removes it from block
                        ' 4's collection, sets the key to 9 here, and then adds it to block 9's
                        ' collection.
                        Me.TarifBlockDetail_TarifBlock = CType(value.Id,Global.System.Nullable(Of Integer))
                    Else
                        Me.TarifBlockDetail_TarifBlock = CType(Nothing,Global.System.Nullable(Of Integer))
                    End If
                End If
                Me._TarifBlock = value
                Me.__TarifBlock.OnValueSet
                If (Not (value) Is Nothing) Then
                    ' Joining the new block goes through its __TarifBlockDetailCollection member,
                    ' while leaving the old one above goes through TarifBlockDetailCollection.
                    value.__TarifBlockDetailCollection.Add(Me)
                End If
                Me.___OnPropertyChanged("TarifBlock")
                Me.OnPropertyChanged("TarifBlock")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifBlock As Global.LightSwitchApplication.Implementation.TarifBlock
        
        ''' <summary>
        ''' PropertyChanged is the public notification channel, separate from the inherited
        ''' ___OnPropertyChanged notifications that every change also triggers.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The event is raised only when a handler is attached, so changes made with no
            ' listeners create no event arguments.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        ''' <summary>
        ''' Both names are reported because a new key can point the reference at a different block
        ''' even though _TarifBlock was not set.
        ''' </summary>
        Private Sub OnTarifBlockDetail_TarifBlockChanged()
            Me.___OnPropertyChanged("TarifBlockDetail_TarifBlock")
            Me.___OnPropertyChanged("TarifBlock")
        End Sub
        
        ''' <summary>
        ''' This private interface member forwards to Id, so reads and writes through the details
        ''' interface get the same equality check and notifications as direct use.
        ''' </summary>
        Private Property IImplementationId() As Integer Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        Private Property IImplementationRowVersion() As Byte() Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        Private Property IImplementationErfassungsCode() As String Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.ErfassungsCode
            Get
                Return Me.ErfassungsCode
            End Get
            Set
                Me.ErfassungsCode = value
            End Set
        End Property
        
        Private Sub OnErfassungsCodeChanged()
            Me.___OnPropertyChanged("ErfassungsCode")
        End Sub
        
        Private Property IImplementationAllcode() As String Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Allcode
            Get
                Return Me.Allcode
            End Get
            Set
                Me.Allcode = value
            End Set
        End Property
        
        Private Sub OnAllcodeChanged()
            Me.___OnPropertyChanged("Allcode")
        End Sub
        
        Private Property IImplementationAnzahl() As Decimal Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Anzahl
            Get
                Return Me.Anzahl
            End Get
            Set
                Me.Anzahl = value
            End Set
        End Property
        
        Private Sub OnAnzahlChanged()
            Me.___OnPropertyChanged("Anzahl")
        End Sub
        
        Private Property IImplementationBezeichnung() As String Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set
                Me.Bezeichnung = value
            End Set
        End Property
        
        Private Sub OnBezeichnungChanged()
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub
        
        Private Property IImplementationTyp() As String Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Typ
            Get
                Return Me.Typ
            End Get
            Set
                Me.Typ = value
            End Set
        End Property
        
        Private Sub OnTypChanged()
            Me.___OnPropertyChanged("Typ")
        End Sub
        
        ''' <summary>
        ''' Exposes the reference to the details interface as IEntityImplementation and forwards
        ''' writes to the TarifBlock setter, so collection and key updates happen either way.
        ''' </summary>
        Private Property IImplementationTarifBlock() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.TarifBlock
            Get
                Return Me.TarifBlock
            End Get
            Set
                ' CType passes Nothing through as Nothing, which clears the reference, and throws
                ' InvalidCastException for an implementation of any type other than TarifBlock.
                Me.TarifBlock = CType(value,Global.LightSwitchApplication.Implementation.TarifBlock)
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the EntityRef on first use and reuses it afterwards, so all reads and writes of
        ''' TarifBlock share one tracker bound to this detail.
        ''' </summary>
        Private ReadOnly Property __TarifBlock() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.TarifBlock)
            Get
                If (Me.___TarifBlock Is Nothing) Then
                    ' The EntityRef gets the property name, the key property it depends on, a
                    ' match rule and get and set delegates over _TarifBlock. The rule reads the
                    ' key each time it runs: with key 7 it accepts the block whose Id is 7, and
                    ' with a Nothing key it accepts none.
                    Me.___TarifBlock = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.TarifBlock)(Me, "TarifBlock", New String() {"TarifBlockDetail_TarifBlock"}, Function(e As Global.LightSwitchApplication.Implementation.TarifBlock) Object.Equals(e.Id, Me.TarifBlockDetail_TarifBlock), Function() Me._TarifBlock, Sub(e As Global.LightSwitchApplication.Implementation.TarifBlock) Me._TarifBlock = e)
                End If
                Return Me.___TarifBlock
            End Get
        End Property
        ''' <summary>
        ''' Stays Nothing until __TarifBlock is first read; it is never reset afterwards.
        ''' </summary>
        Private ___TarifBlock As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of Global.LightSwitchApplication.Implementation.TarifBlock)
    End Class
    
    '''<Summary>
    ''' There are no comments for Table1Item in the schema.
    '''</Summary>
    <Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     Global.System.Data.Services.Common.EntitySetAttribute("Table1ItemSet"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class Table1Item
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, Global.LightSwitchApplication.Table1Item.DetailsClass.IImplementation
        
        '''<Summary>
        ''' Create a new Table1Item object.
        '''</Summary>
        '''<param name="ID">Initial value of the Id property.</param>
        '''<param name="rowVersion">Initial value of the RowVersion property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTable1Item(ByVal ID As Integer, ByVal rowVersion() As Byte) As Global.LightSwitchApplication.Implementation.Table1Item
            ' Like CreateTarifBlockDetail, the values go through the setters, so an ID of 0 or a
            ' Nothing rowVersion matches the defaults and raises no notifications on the new
            ' instance.
            Dim table1Item As Global.LightSwitchApplication.Implementation.Table1Item = New Global.LightSwitchApplication.Implementation.Table1Item()
            table1Item.Id = ID
            table1Item.RowVersion = rowVersion
            Return table1Item
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' The getter returns a copy of the version bytes, so changes a caller makes to
                    ' the returned array do not reach the stored version.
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
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        
        ''' <summary>
        ''' Raised from OnPropertyChanged after the inherited ___OnPropertyChanged notification has
        ''' already been sent by the matching OnXChanged helper.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwarding to the public property keeps interface writes under the same early return on
        ''' equal values and the same two notifications.
        ''' </summary>
        Private Property IImplementationId() As Integer Implements Global.LightSwitchApplication.Table1Item.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sends the inherited notification first, so it always precedes the public PropertyChanged
        ''' event for the same change.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        Private Property IImplementationRowVersion() As Byte() Implements Global.LightSwitchApplication.Table1Item.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
    End Class
End Namespace
