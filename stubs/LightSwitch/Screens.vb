' Stands in for the LightSwitch client runtime's screens. There is no shell: a screen is shown by writing its name to
' standard output, and each custom control its model names is created and handed to the screen's code.
Imports Microsoft.LightSwitch.Presentation

Namespace Microsoft.LightSwitch.Framework.Client
    Public MustInherit Class ScreenObject
        Implements LightSwitch.Client.IScreenObject

        Private ReadOnly _controls As New Dictionary(Of String, ContentItemProxy)

        Public Function FindControl(name As String) As ContentItemProxy
            Dim control As ContentItemProxy = Nothing
            If Not _controls.TryGetValue(name, control) Then
                control = New ContentItemProxy()
                _controls(name) = control
            End If
            Return control
        End Function

        Protected Overridable Sub OnInitializeDataWorkspace(saveChangesTo As List(Of IDataService))
        End Sub

        Protected Overridable Sub OnCreated()
        End Sub

        Protected Overridable Sub OnLoadData()
        End Sub

        Protected Overridable Sub OnActivated()
        End Sub

        Friend Sub Show(screenName As String, definition As Model.ModuleDefinition)
            OnInitializeDataWorkspace(New List(Of IDataService))
            OnCreated()
            OnLoadData()
            OnActivated()
            Console.WriteLine(screenName)
            For Each control In definition.GetCustomControls(screenName)
                FindControl(control.Key).OnControlAvailable(Activator.CreateInstance(Type.GetType(control.Value, True)))
            Next
        End Sub
    End Class

    ''' <summary>The entities a screen query loads, and the one the user selected.</summary>
    Public Class VisualCollection(Of T)
        Implements IEnumerable(Of T)

        Private ReadOnly _query As Func(Of IEnumerable(Of T))
        Private _items As List(Of T)

        Public Sub New(query As Func(Of IEnumerable(Of T)))
            _query = query
        End Sub

        Public Property SelectedItem As T

        Public Sub Load()
            _items = _query().ToList()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            If _items Is Nothing Then Load()
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Presentation
    ''' <summary>A content item of a screen's layout; it tells when its control is available.</summary>
    Public Class ContentItemProxy
        Public Event ControlAvailable As EventHandler(Of ControlAvailableEventArgs)

        Friend Sub OnControlAvailable(control As Object)
            RaiseEvent ControlAvailable(Me, New ControlAvailableEventArgs(control))
        End Sub
    End Class
End Namespace
