' Client-side entity for a record with an integer key, a row-version byte array, three string
' fields and an optional link to a parent Tarif01 record. Each scalar setter ignores unchanged
' values, stores the new value, then notifies twice: through the base class's ___OnPropertyChanged
' and through the INotifyPropertyChanged event. The parent link is held in two forms, the nullable
' key TarifChild01_Tarif01 and an object reference kept through a lazily built EntityRef. The
' Tarif01 setter keeps the key, the reference and both parents' child collections in step, and the
' private interface properties route DetailsClass reads and writes through the same public
' properties.
Imports System.ComponentModel
Imports Microsoft.LightSwitch.ClientGenerated.Implementation

Namespace Implementation
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     Global.System.Data.Services.Common.EntitySetAttribute("TarifChild01Set"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class TarifChild01
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTarifChild01(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal erfassungscode As String, ByVal tarifcode As String, ByVal leistung_D As String) As LightSwitchApplication.Implementation.TarifChild01
            ' The values are assigned through the public setters, so the equality checks apply: on
            ' a fresh instance an ID of 0 or a string of Nothing equals the default and raises no
            ' notification, while any other value raises both notifications.
            Dim tarifChild As LightSwitchApplication.Implementation.TarifChild01 = New LightSwitchApplication.Implementation.TarifChild01()
            tarifChild.Id = ID
            tarifChild.RowVersion = rowVersion
            tarifChild.Erfassungscode = erfassungscode
            tarifChild.Tarifcode = tarifcode
            tarifChild.Leistung_D = leistung_D
            Return tarifChild
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals compares the boxed integers by value, so assigning the current Id
                ' (for example 5 over 5) changes nothing and notifies nobody.
                If Global.System.Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' The getter hands out a clone, so a caller that edits the returned array cannot
                ' alter the stored version.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If Global.System.Collections.StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                ' The incoming array reference is stored as given, without a copy.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode() As String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                If Global.System.Object.Equals(Me.Erfassungscode, value) Then
                    Return
                End If
                Me._Erfassungscode = value
                Me.OnErfassungscodeChanged
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
        Private Sub OnErfassungscodeChanged()
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarifcode() As String
            Get
                Return Me._Tarifcode
            End Get
            Set
                If Global.System.Object.Equals(Me.Tarifcode, value) Then
                    Return
                End If
                Me._Tarifcode = value
                Me.OnTarifcodeChanged
                Me.OnPropertyChanged("Tarifcode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarifcode As String
        Private Sub OnTarifcodeChanged()
            Me.___OnPropertyChanged("Tarifcode")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Leistung_D() As String
            Get
                Return Me._Leistung_D
            End Get
            Set
                If Global.System.Object.Equals(Me.Leistung_D, value) Then
                    Return
                End If
                Me._Leistung_D = value
                Me.OnLeistung_DChanged
                Me.OnPropertyChanged("Leistung_D")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Leistung_D As String
        Private Sub OnLeistung_DChanged()
            Me.___OnPropertyChanged("Leistung_D")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifChild01_Tarif01() As Global.System.Nullable(Of Integer)
            Get
                Return Me._TarifChild01_Tarif01
            End Get
            Set
                ' Object.Equals on the nullable values treats Nothing against Nothing as equal and
                ' 7 against 7 as equal, so only a real change of parent key gets past this check.
                If Global.System.Object.Equals(Me.TarifChild01_Tarif01, value) Then
                    Return
                End If
                Me._TarifChild01_Tarif01 = value
                ' This raises the base notification for both the key and Tarif01, because a new
                ' key changes which parent the reference resolves to.
                Me.OnTarifChild01_Tarif01Changed
                Me.OnPropertyChanged("TarifChild01_Tarif01")
            End Set
        End Property
        ''' <summary>
        ''' Nothing here means the record has no parent key.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifChild01_Tarif01 As Global.System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarif01() As LightSwitchApplication.Implementation.Tarif01
            Get
                ' The EntityRef is consulted before the field is read; it was built with a getter
                ' and setter over _Tarif01, so it can assign that field before it is returned.
                Me.__Tarif01.EnsureValueInitialized
                Return Me._Tarif01
            End Get
            Set
                ' The prior value is read through the getter, so the reference is initialized
                ' before the comparison. The comparison is by reference: assigning the same
                ' Tarif01 instance is a no-op.
                Dim prior As LightSwitchApplication.Implementation.Tarif01 = Me.Tarif01
                If (prior Is value) Then
                    Return
                End If
                ' Detaching from the old parent: the field is cleared and the EntityRef told
                ' before the old parent's collection removes this child, so during that removal
                ' the reference no longer points at the old parent.
                If (Not (prior) Is Nothing) Then
                    Me._Tarif01 = Nothing
                    Me.__Tarif01.OnValueSet
                    prior.TarifChild01Collection.Remove(Me)
                End If
                ' The foreign key is only rewritten when a host is present; without one, the key
                ' keeps its earlier value while the reference changes. With a host, assigning a
                ' parent whose Id is 7 sets the key to 7, which also raises the key's own
                ' notifications, and assigning Nothing clears the key.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        Me.TarifChild01_Tarif01 = value.Id
                    Else
                        Me.TarifChild01_Tarif01 = CType(Nothing,Global.System.Nullable(Of Integer))
                    End If
                End If
                Me._Tarif01 = value
                Me.__Tarif01.OnValueSet
                If (Not (value) Is Nothing) Then
                    ' The new parent's child collection receives this record, mirroring the
                    ' removal from the old parent above.
                    value.__TarifChild01Collection.Add(Me)
                End If
                ' Base-class notification first, then the INotifyPropertyChanged event, the same
                ' pair every scalar setter raises.
                Me.___OnPropertyChanged("Tarif01")
                Me.OnPropertyChanged("Tarif01")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01 As LightSwitchApplication.Implementation.Tarif01
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the event's hidden backing delegate; when no handler is
            ' subscribed no event arguments are created.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        Private Sub OnTarifChild01_Tarif01Changed()
            Me.___OnPropertyChanged("TarifChild01_Tarif01")
            Me.___OnPropertyChanged("Tarif01")
        End Sub
        
        ''' <summary>
        ''' The explicit interface implementations forward to the public properties, so values
        ''' written through the DetailsClass interface still go through the equality checks and
        ''' notifications.
        ''' </summary>
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__Id() As Integer Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads here get the cloned array from the public getter, not the stored one.
        ''' </summary>
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__RowVersion() As Byte() Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__Erfassungscode() As String Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__Tarifcode() As String Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set
                Me.Tarifcode = value
            End Set
        End Property
        
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__Leistung_D() As String Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        
        ''' <summary>
        ''' The parent is exposed as IEntityImplementation; the getter returns the Tarif01 reference
        ''' through the public getter, so initialization runs first.
        ''' </summary>
        Private Property __LightSwitchApplication__TarifChild01__DetailsClass__IImplementation__Tarif01() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Tarif01
            Get
                Return Me.Tarif01
            End Get
            Set
                ' Nothing converts to Nothing and detaches the parent; an object that is not a
                ' Tarif01 makes CType throw an InvalidCastException before the setter runs.
                Me.Tarif01 = CType(value,LightSwitchApplication.Implementation.Tarif01)
            End Set
        End Property
        
        ''' <summary>
        ''' The EntityRef is created on first use and reused afterwards.
        ''' </summary>
        Private ReadOnly Property __Tarif01() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Tarif01)
            Get
                If (Me.___Tarif01 Is Nothing) Then
                    ' Arguments: this owner, the name "Tarif01", the key property it depends on, a
                    ' match rule and accessors for _Tarif01. The match rule compares a candidate's
                    ' Id with the key: with key 7 a Tarif01 whose Id is 7 matches, and with a key
                    ' of Nothing no Tarif01 matches, since a boxed integer never equals Nothing.
                    Me.___Tarif01 = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Tarif01)(Me, "Tarif01", New String() {"TarifChild01_Tarif01"}, Function(e As LightSwitchApplication.Implementation.Tarif01) Global.System.Object.Equals(e.Id, Me.TarifChild01_Tarif01), Function() Me._Tarif01, Sub(e As LightSwitchApplication.Implementation.Tarif01) Me._Tarif01 = e)
                End If
                Return Me.___Tarif01
            End Get
        End Property
        ''' <summary>
        ''' Stays Nothing until __Tarif01 is first read.
        ''' </summary>
        Private ___Tarif01 As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of LightSwitchApplication.Implementation.Tarif01)
    End Class
End Namespace
