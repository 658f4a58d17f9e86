' Stands in for the Stimulsoft report designer: opening a report writes its template and data sources to standard output.
Namespace Stimulsoft.Report.SLDesign

    Public Class StiSLDesignerControl

        Private _report As StiReport

        Public Sub New()
        End Sub

        Public Property Report As StiReport
            Get
                Return _report
            End Get
            Set(value As StiReport)
                _report = value
                If value Is Nothing Then Return
                Dim out = Console.Out
                ' The real designer control shows a loaded report on its design surface; this stub
                ' only prints the template text and data sources.
                out.WriteLine(value.TemplateText)
                out.WriteLine("Data sources:")
                For Each source In value.Dictionary.DataSources
                    out.WriteLine(source.Name & " (" & source.Category & ")")
                    WriteColumns(source.Columns, 1)
                Next
            End Set
        End Property

        Private Shared Sub WriteColumns(columns As List(Of Global.Stimulsoft.Report.Dictionary.StiDataColumn), depth As Integer)
            For Each column In columns
                Console.Out.WriteLine(New String(" "c, depth * 2) & column.Name & " : " & StiReflection.TypeName(column.Type))
                WriteColumns(column.Columns, depth + 1)
            Next
        End Sub
    End Class
End Namespace
