' Stands in for Silverlight's System.Windows.Controls.OpenFileDialog: asks for a file path on the console.
Namespace System.Windows.Controls

    Public Class OpenFileDialog

        Private _file As System.IO.FileInfo

        Public Sub New()
        End Sub

        Public Property Filter As String

        ' The chosen file, or Nothing when the dialog was cancelled.
        Public ReadOnly Property File As System.IO.FileInfo
            Get
                Return _file
            End Get
        End Property

        ' Prints a prompt naming the filter and reads one path from standard input.
        ' An empty line or the end of input cancels.
        Public Function ShowDialog() As Boolean?
            _file = Nothing
            Console.Out.WriteLine("Open file (" & Filter & "), enter a path or an empty line to cancel:")
            Console.Out.Flush()
            Dim answer = Console.In.ReadLine()
            If answer Is Nothing OrElse answer.Trim() = "" Then Return False
            _file = New System.IO.FileInfo(answer.Trim())
            Return True
        End Function
    End Class
End Namespace
