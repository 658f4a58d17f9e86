' Stands in for the Stimulsoft report viewer: showing a report writes its rendered text to standard output.
Namespace Stimulsoft.Report.Viewer

    Public Interface IStiViewerControl
        Property Report As StiReport
    End Interface

    Public Class StiSLViewerControl
        Implements IStiViewerControl

        Private _report As StiReport

        Public Sub New()
        End Sub

        Public Property Report As StiReport Implements IStiViewerControl.Report
            Get
                Return _report
            End Get
            Set(value As StiReport)
                _report = value
                If value IsNot Nothing Then Console.Out.WriteLine(value.RenderedText)
            End Set
        End Property
    End Class
End Namespace
