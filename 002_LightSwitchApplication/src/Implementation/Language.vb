' Holds one Language record on the client as a data-service entity keyed by Id, with a row version
' and a Bezeichnung text and no related collections. Each setter stores a value only when it
' differs from the current one. It then calls the inherited ___OnPropertyChanged through an
' OnXChanged hook and raises the public PropertyChanged event, in that order. CreateLanguage fills
' a new instance through those setters, and the private IImplementation members forward the
' details interface to the same public properties.
Namespace Implementation
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
 Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("LanguageSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public Class Language
    Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    Implements Global.LightSwitchApplication.Language.DetailsClass.IImplementation
    
    #Region "Primitive Properties"
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Id() As Integer
        Get
            Return _Id
        End Get
        Set
            ' This is a boxed integer comparison, so assigning 3 over 3 changes nothing and raises
            ' no event.
            If (Object.Equals(Id, value) = false) Then
                _Id = value
                ' The base-class hook runs before the public event, and both see the new value
                ' already stored.
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End If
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
            ' Returns Nothing for an unset version rather than calling Clone on it.
            If (_RowVersion Is Nothing) Then
                Return Nothing
            Else
                ' Each read hands out a fresh copy, so callers cannot alter the stored bytes
                ' through it; the setter's own comparison also reads through such a copy.
                Return CType(_RowVersion.Clone,Byte())
            End If
        End Get
        Set
            ' The comparison is by content, so an array equal to the stored version is not
            ' treated as a change. The array passed in is stored without copying.
            If (StructuralComparisons.StructuralEqualityComparer.Equals(RowVersion, value) = false) Then
                _RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _RowVersion() As Byte
    Private Sub OnRowVersionChanged()
        Me.___OnPropertyChanged("RowVersion")
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Bezeichnung() As String
        Get
            Return _Bezeichnung
        End Get
        Set
            ' The comparison is ordinal and case-sensitive, and Nothing over Nothing counts as
            ' unchanged.
            If (Object.Equals(Bezeichnung, value) = false) Then
                _Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End If
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Bezeichnung As String
    Private Sub OnBezeichnungChanged()
        Me.___OnPropertyChanged("Bezeichnung")
    End Sub
    
    #End Region
    
    ''' <summary>
    ''' Assigns through the setters, so any argument equal to the default of a fresh instance, such
    ''' as an ID of 0, leaves its field as it is and raises nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateLanguage(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal bezeichnung As String) As Language
        Dim language As Language = New Language()
        language.Id = ID
        language.RowVersion = rowVersion
        language.Bezeichnung = bezeichnung
        Return language
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Reads the event's hidden delegate field and raises the event only while at least one
        ' handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
    
    ''' <summary>
    ''' These private forwarding members ensure that writes through IImplementation keep the change
    ''' checks and notifications of the public properties.
    ''' </summary>
    Private Property IImplementation_Id As Integer Implements Global.LightSwitchApplication.Language.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set(value As Integer)
            Me.Id = value
        End Set
    End Property
    
    Private Property IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.Language.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(value As Byte())
            Me.RowVersion = value
        End Set
    End Property
    
    Private Property IImplementation_Bezeichnung As String Implements Global.LightSwitchApplication.Language.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(value As String)
            Me.Bezeichnung = value
        End Set
    End Property
    
End Class
End Namespace
