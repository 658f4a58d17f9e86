Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports LightSwitchApplication
Imports Xunit

''' <summary>
''' The screens as the host shows them: Main prints the selected invoice through FrmReOffPrint, and FrmReOffDesigner
''' loads a chosen template. The print template is read under HOME, which the test command points at the
''' client part.
''' </summary>
Public Class ScreenTests
    Implements IDisposable

    ''' <summary>
    ''' Collects what the screens and report controls print, since they write to the console.
    ''' </summary>
    Private ReadOnly _output As New StringWriter()
    ''' <summary>
    ''' The writer in place before the test; Dispose puts it back.
    ''' </summary>
    Private ReadOnly _console As TextWriter = Console.Out

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        ' Each test instance redirects the console to its own writer, so one test's output never
        ' reaches another test's assertions.
        Console.SetOut(_output)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.SetOut(_console)
        ' Tests that feed the file dialog replace standard input with a StringReader; this
        ' restores the process's real input.
        Console.SetIn(New StreamReader(Console.OpenStandardInput()))
    End Sub

    ''' <summary>
    ''' Returns the client application as Object, so the screen calls in the tests are bound late at
    ''' run time; TestData is built only for the rows it stores, and the tests rely on its invoice
    ''' having Id 3.
    ''' </summary>
    Private Shared Function StartWithData() As Object
        Host.StartServer()
        Dim application As Object = Host.StartClient()
        Dim r As New TestData(New DataWorkspace())
        Return application
    End Function

    <Fact>
    Public Sub StartShowsMain()
        Host.Main()

        ' Starting the host shows only the Main screen, whose name is the whole output.
        Assert.Equal("Main", _output.ToString().Trim())
    End Sub

    <Fact>
    Public Sub PrintShowsTheSelectedInvoiceRenderedFromTheTemplate()
        Dim application = StartWithData()
        application.ShowMain()
        Dim main = DirectCast(application.ActiveScreens(0), Main)
        main.ReOffKopfCollection.SelectedItem = main.ReOffKopfCollection.Single(Function(k) k.Id = 3)
        main.Print()

        ' Print opens FrmReOffPrint as the second active screen, bound to the selected invoice's
        ' Id.
        Dim print = DirectCast(application.ActiveScreens(1), FrmReOffPrint)
        Dim report = _output.ToString()
        Assert.Equal(3, print.RgOffID)
        Assert.Contains("Muster Hans" & Environment.NewLine & "Bahnhofstrasse 1", report)
        ' The numbers in each position line are count, points, point value and amount, so 3 × 10 ×
        ' 0.92 = 27.6; the material amount prints as 91.0.
        Assert.Contains("T.Konsultation | Konsultation | 3 | 10 | 0.92 | 27.6 |", report)
        Assert.Contains("F.Material | Material | 2 | 45.5 | 0 | 91.0 |", report)
        Assert.Contains("Total: 118.6", report)
    End Sub

    <Fact>
    Public Sub FailedPrintReleasesTheTemplate()
        Host.StartServer()
        Dim application As Object = Host.StartClient()
        Dim ws As New DataWorkspace()
        Dim r As New TestData(ws)
        ' With its count cleared, the position's Betrag throws when the report reads it, so Print
        ' fails partway through.
        r.B.Anzahl = Nothing
        ws.ApplicationData.SaveChanges()
        application.ShowMain()
        Dim main = DirectCast(application.ActiveScreens(0), Main)
        main.ReOffKopfCollection.SelectedItem = main.ReOffKopfCollection.Single(Function(k) k.Id = 3)

        Assert.ThrowsAny(Of Exception)(Sub() main.Print())
        Dim template = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Visual Studio 2012\Projects\Apollo-Sample\Apollo-Denta\Report\RechnungPrivat.mrt"
        ' Opening the template with FileShare.None succeeds only if the failed print left no
        ' handle to it open.
        File.Open(template, FileMode.Open, FileAccess.Read, FileShare.None).Close()
    End Sub

    <Fact>
    Public Sub PrintWithoutSelectionOpensNothing()
        Dim application = StartWithData()
        application.ShowMain()
        ' With no invoice selected, Print opens no screen, so Main stays the only one.
        DirectCast(application.ActiveScreens(0), Main).Print()

        Assert.Equal(1, application.ActiveScreens.Count)
    End Sub

    <Fact>
    Public Sub DesignerLoadsTheChosenTemplateWithHeaderAndPositions()
        Dim application = StartWithData()
        Dim template = Path.GetTempFileName()
        ' A template with one placeholder in a temporary file; its path reaches the file dialog
        ' through standard input.
        File.WriteAllText(template, "{RgOff.ReOffKopf.ReOffName}")
        Console.SetIn(New StringReader(template & Environment.NewLine))
        application.ShowFrmReOffDesigner()
        File.Delete(template)

        Dim designer = DirectCast(application.ActiveScreens(0), FrmReOffDesigner)
        Dim shown = _output.ToString()
        Assert.Equal(3, designer.RgOffID)
        ' The designer opens on invoice Id 3 with its two positions.
        Assert.Equal(2, designer.ReOffPosCollection.Count())
        Assert.Contains("{RgOff.ReOffKopf.ReOffName}", shown)
        Assert.Contains("RgOff (", shown)
        ' Column lines are indented two spaces per level, so ReOffName, one level below the
        ' invoice header, shows with four.
        Assert.Contains("    ReOffName : String", shown)
        ' Searching only after the Rgpos data source checks that Betrag is a top-level column
        ' there, indented by two spaces.
        Dim positions = shown.Substring(shown.IndexOf("Rgpos ("))
        Assert.Contains(Environment.NewLine & "  Betrag : Decimal", positions)
    End Sub

    <Fact>
    Public Sub CancelledDialogLeavesTheDesignerEmpty()
        Dim application = StartWithData()
        ' Empty input cancels the dialog, so no report reaches the designer and no data-source
        ' list is printed.
        Console.SetIn(New StringReader(""))
        application.ShowFrmReOffDesigner()

        Assert.DoesNotContain("Data sources:", _output.ToString())
    End Sub
End Class
