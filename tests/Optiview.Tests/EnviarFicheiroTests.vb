Imports System.Data.SqlClient

''' <summary>
''' fmOptiview's "Enviar ficheiro para máquina de corte" (ToolStripButton5) on lot 1: the default machine in
''' View_Maquinas chooses the exporter and the folder its save dialog opens in (EnviarFicheiroTests.sql: a default
''' Intermac machine and a Turomas one).
''' </summary>
Public Class EnviarFicheiroTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder, named with a fresh GUID without dashes, so runs
    ''' don't share files and the file-count asserts below only see what this test wrote.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "EnviarFicheiroTests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' xUnit makes a new instance for each test, so every test starts with an empty folder of
        ' its own.
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete also removes whatever file the export wrote.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Points every machine's Pasta_OPT at this test's folder.</summary>
    Private Sub MachinesSaveIn(db As StandIn)
        ' There is no WHERE clause, so every machine row saves into this folder, whichever one is
        ' the default.
        Using cn As New SqlConnection(db.ConnectionString), cmd As New SqlCommand("UPDATE LINHA_MAQUINAS SET Pasta_OPT = @Pasta", cn)
            cmd.Parameters.AddWithValue("@Pasta", folder)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Clicks the button; the save dialog is accepted as it opens (the lot's code in the machine's folder) and
    ''' messages are answered OK. Returns the dialogs answered.
    ''' </summary>
    Private Shared Function Enviar(f As Optiview.fmOptiview) As List(Of String)
        Using dialogs As New DialogAnswerer()
            ' The save dialog is accepted with Click("Save") rather than SaveAs, so it keeps the
            ' name and folder the form put in it; the later check for folder\1.CNI is what proves
            ' the form filled in the lot code and the machine's Pasta_OPT.
            dialogs.Answer(AddressOf DialogAnswerer.IsSaveFileDialog, DialogAnswerer.Click("Save")) _
                   .Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
            ' The dialogs are modal, so PerformClick returns only after the answerer's timer,
            ' ticking inside their message loops, has answered each of them.
            f.ToolStripButton5.PerformClick()
            ' The list is taken before Dispose stops the timer, and it can still be read after the
            ' Using block ends.
            Return dialogs.Answered
        End Using
    End Function

    <Fact>
    Public Sub Enviar_WritesTheDefaultMachinesFileWithTheLotsSheetsAndCuts()
        Using db As New StandIn("Lote.sql", "EnviarFicheiroTests.sql")
            MachinesSaveIn(db)
            ' With Avanco_Chapa on, the form moves through the lot sheet by sheet rather than by
            ' cuts.
            StandIn.Settings()("Avanco_Chapa") = True
            Dim answered As List(Of String) = Nothing
            ' The form and the answerer's WinForms timer both need the UI thread's message loop.
            UiThread.Run(Sub()
                             Dim f As New Optiview.fmOptiview("1")
                             f.Show()
                             answered = Enviar(f)
                             f.Close()
                         End Sub)

            ' The expected file is named after lot "1" with the .CNI extension the default
            ' machine's exporter uses.
            Dim written = Path.Combine(folder, "1.CNI")
            ' Exactly two dialogs: the save dialog, described by its title alone since it has no
            ' msgbox_text, then the success message, described as title, ": " and message.
            Assert.Equal(2, answered.Count)
            Assert.Equal("Save As", answered(0))
            Assert.EndsWith(": Optimização gravada com sucesso na Pasta : " & written, answered(1))
            Assert.Equal({"1.CNI"}, Directory.GetFiles(folder).Select(Function(p) Path.GetFileName(p)))
            Dim lines = File.ReadAllLines(written)
            ' Both sheets (3150 x 2190 plus 60 mm trims) of product VD4, then each sheet's trims and cuts.
            Assert.Equal(Enumerable.Repeat("GlassID=VD4", 2), lines.Where(Function(l) l.StartsWith("GlassID=")))
            Assert.Contains("GlassDescription=Float incolor 4 mm", lines)
            Assert.Contains("GlassThickness=4.000", lines)
            Assert.Contains("GlassCoated=0", lines)
            ' 3210 is the 3150 sheet length plus the 60 trim.
            Assert.Equal(Enumerable.Repeat("Width=3210.000", 2), lines.Where(Function(l) l.StartsWith("Width=")))
            ' Each sheet opens with its two trim lines: the vertical one at x=60 from y=1 to 2249
            ' (height 2250 minus 1), and the horizontal one at y=60 from x=61 to 3150 (width 3210
            ' minus the trim). The sheet's cuts follow.
            Assert.Equal({"x=60.000 y=1.000 X=60.000 Y=2249.000", "x=61.000 y=60.000 X=3150.000 Y=60.000",
                          "x=2060.000 y=60.000 X=2060.000 Y=2250.000", "x=2060.000 y=560.000 X=3060.000 Y=560.000",
                          "x=1060.000 y=60.000 X=1060.000 Y=2250.000", "x=1060.000 y=660.000 X=1860.000 Y=660.000",
                          "x=60.000 y=1.000 X=60.000 Y=2249.000", "x=61.000 y=60.000 X=3150.000 Y=60.000",
                          "x=1060.000 y=60.000 X=1060.000 Y=2250.000", "x=60.000 y=560.000 X=1060.000 Y=560.000"},
                         lines.Where(Function(l) l.StartsWith("x=")))
        End Using
    End Sub

    ''' <summary>
    ''' Both failure paths run against the same open form, changing the database between clicks.
    ''' </summary>
    <Fact>
    Public Sub Enviar_WithoutDefaultMachineOrWithUnknownModel_WritesNothingAndSaysSo()
        Using db As New StandIn("Lote.sql", "EnviarFicheiroTests.sql")
            MachinesSaveIn(db)
            StandIn.Settings()("Avanco_Chapa") = True
            Dim noMachine As List(Of String) = Nothing, noExporter As List(Of String) = Nothing
            UiThread.Run(Sub()
                             Dim f As New Optiview.fmOptiview("1")
                             f.Show()
                             ' With no default machine left, the click only shows a message box.
                             db.Execute("UPDATE LINHA_MAQUINAS SET Predefinicao = 0")
                             noMachine = Enviar(f)
                             db.Execute("UPDATE LINHA_MAQUINAS SET Predefinicao = 1 WHERE Codigo_Auto = 1")
                             ' Machine 1 is the default again, but its model has no exporter; the
                             ' message names it by maker and model.
                             db.Execute("UPDATE MAQUINAS SET Modelo = 'Vertmax' WHERE Codigo_Auto = 1")
                             noExporter = Enviar(f)
                             f.Close()
                         End Sub)

            ' A single answer means no save dialog opened, only the message.
            Assert.Single(noMachine)
            Assert.EndsWith(": Não existe máquina de corte predefinida ou produto do lote!", noMachine(0))
            Assert.Single(noExporter)
            Assert.EndsWith(": Não existe exportação para a máquina Intermac_Vertmax!", noExporter(0))
            Assert.Empty(Directory.GetFiles(folder))
        End Using
    End Sub

End Class
