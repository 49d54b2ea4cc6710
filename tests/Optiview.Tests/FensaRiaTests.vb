Imports FensaRia

''' <summary>
''' FensaRia's jobs as fmOptiview calls them: a new FensaRia gets infoSheet (the lot's sheets) and
''' indexListaDeChapas (0 to NoUsedSheets-1), then an exporter asks where to save and writes the machine file.
''' </summary>
Public Class FensaRiaTests
    Implements IDisposable

    ''' <summary>
    ''' The lot code is the base name of the file; each exporter adds its own extension (.R01, .opt
    ''' or .CNI).
    ''' </summary>
    Private Const CodLote As String = "123"
    ''' <summary>
    ''' A fresh per-instance folder, so the files written by one test don't reach another.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "FensaRiaTests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ' 3210 x 2250 with 20 of trim on both sides: a vertical cut at X 1000 and a horizontal one at Y 600.
    Private Shared Function TrimmedSheet() As SheetInfo
        ' The CNC string's levels reappear in the Intermac pattern as X=1200, Y=600, Z=300, W=150,
        ' V=75 and A=25, and in getCNC as tenths of a millimetre written in hex.
        Return New SheetInfo(0, 3210, 2250, 0.5, 2,
                             {New Cut(1000, 0, 1000, 2250, 4), New Cut(0, 600, 1000, 600, 4)}, 0, {}, 0, {},
                             "VL0C1200 NL1C600 NL2C300 VL3C150 NL4C75 NL5C25", 20, 20)
    End Function

    ' 2000 x 1000 with the given trims: a vertical cut at X 500 and a horizontal one at Y 400.
    Private Shared Function Sheet(index As Integer, esbX As Integer, esbY As Integer) As SheetInfo
        ' The index argument sets the sheet's number in the exported programs, so callers pass
        ' consecutive indices.
        Return New SheetInfo(index, 2000, 1000, 0.4, 2,
                             {New Cut(500, 0, 500, 1000, 4), New Cut(500, 400, 2000, 400, 4)}, 0, {}, 0, {},
                             "VL0C2000", esbX, esbY)
    End Function

    Private Shared Function Exporter(ParamArray sheets() As SheetInfo) As FensaRia.FensaRia
        ' Both infoSheet and indexListaDeChapas are set before an export method runs.
        Dim f As New FensaRia.FensaRia
        f.infoSheet = sheets
        ' Indices 0 to n-1 export every sheet once, in array order.
        f.indexListaDeChapas = Enumerable.Range(0, sheets.Length).ToArray()
        Return f
    End Function

    ''' <summary>
    ''' Runs the export on the UI thread, answering its save dialog with folder\123 and its closing message with OK;
    ''' returns the lines of the file written.
    ''' </summary>
    Private Function Export(run As Action(Of FensaRia.FensaRia), fensa As FensaRia.FensaRia, written As String) As String()
        ' This path has no extension; SaveAs types it into the dialog's "File name:" box.
        Dim target = Path.Combine(folder, CodLote)
        Dim answered As List(Of String) = Nothing
        UiThread.Run(Sub()
                         ' The answerer is built inside the UI-thread lambda because its timer
                         ' ticks on that thread's message loop.
                         Using dialogs As New DialogAnswerer()
                             dialogs.Answer(AddressOf DialogAnswerer.IsSaveFileDialog, DialogAnswerer.SaveAs(target)) _
                                    .Answer(AddressOf DialogAnswerer.IsMessageBox, DialogAnswerer.Click("OK"))
                             ' The export blocks on its modal dialogs until the timer answers
                             ' them.
                             run(fensa)
                             answered = dialogs.Answered
                         End Using
                     End Sub)
        Assert.Equal(2, answered.Count)
        Assert.Equal("Save As", answered(0))
        ' The message names the file without its extension: "123.R01" and "123.opt" become
        ' folder\123. "123.CNI" is not stripped, so there the message is expected to show the full
        ' file name.
        Assert.EndsWith(": Optimização gravada com sucesso na Pasta : " & Path.Combine(folder, written.Replace(".R01", "").Replace(".opt", "")), answered(1))
        Return File.ReadAllLines(Path.Combine(folder, written))
    End Function

    <Fact>
    Public Sub Turomas_WritesOneNumberedProgramPerSheet()
        ' Ten sheets: the trimmed one first, then nine plain ones with indices 1 to 9, giving
        ' programs P001 to P010.
        Dim sheets = {TrimmedSheet()}.Concat(Enumerable.Range(1, 9).Select(Function(i) Sheet(i, 0, 0))).ToArray()
        Dim lines = Export(Sub(f) f.Turomas_Turomas("1/10", folder, CodLote, 10, 4, "FLOAT4"), Exporter(sheets), "123.R01")

        ' STX and ETX frame each sheet's program, with blank lines between programs.
        Dim stx = Chr(2), etx = Chr(3)
        ' Values are in tenths of a millimetre and include the trims: H22700 is 2250+20 and L32300
        ' is 3210+20. The trim lines come first, at X200 and Y200. The cut at 1000 becomes X10200
        ' and the cut at 600 becomes Y6200.
        Assert.Equal({"", stx, "P001", "/ Exported by BrirobexGlass  -  DLL Ver. 16.1.2015.6", "N01", "H22700", "L32300",
                      "GX200Y0", "G1X200Y22700", "GX210Y200", "G1X32100Y200",
                      "GX10200Y200", "G1X10200Y22700", "GX200Y6200", "G1X10200Y6200", etx, "", "", "",
                      "", stx, "P002", "/ Exported by BrirobexGlass  -  DLL Ver. 16.1.2015.6", "N01", "H10000", "L20000",
                      "GX5000Y0", "G1X5000Y10000", "GX5000Y4000", "G1X20000Y4000", etx, "", "", ""}, lines.Take(34))
        ' Only the program lines start with "P", and their three-digit numbers run through all ten
        ' sheets.
        Assert.Equal({"P001", "P002", "P003", "P004", "P005", "P006", "P007", "P008", "P009", "P010"},
                     lines.Where(Function(l) l.StartsWith("P")))
    End Sub

    <Fact>
    Public Sub TecnoMetal_MarksVerticalCutsT90()
        ' TecnoMetal marks the G0 move of a vertical cut with T90 and of a horizontal one with T0;
        ' program numbers are not padded, and each program ends with a blank line.
        Dim lines = Export(Sub(f) f.TecnoMetal("1/2", folder, CodLote, 2, 4, "FLOAT4"), Exporter(TrimmedSheet(), Sheet(1, 0, 0)), "123.R01")

        Assert.Equal({"P1", "/ Exported by BrirobexGlass", "N1", "H 22700", "L 32300",
                      "G0X200Y0T90", "G1X200Y22700", "G0X210Y200T0", "G1X32100Y200",
                      "G0X10200Y200T90", "G1X10200Y22700", "G0X200Y6200T0", "G1X10200Y6200", "",
                      "P2", "/ Exported by BrirobexGlass", "N1", "H 10000", "L 20000",
                      "G0X5000Y0T90", "G1X5000Y10000", "G0X5000Y4000T0", "G1X20000Y4000", ""}, lines)
    End Sub

    ''' <summary>
    ''' These lines are the same in every Syncro and REV372PR program, so both tests share them.
    ''' </summary>
    Private Shared ReadOnly SyncroBlock As String() = {"(NUM SYNCRO)", "E10028=0", "G77H9100", "M96", "G77N10N12",
                                                      "G79E20002=0N6", "E30004=E30004+1", "G76N4N4", "N6G77H9101"}
    Private Shared ReadOnly SyncroStart As String() = {"N10", "G59XL170YL171CL172", "EDL172", "L918=0"}
    Private Shared ReadOnly SyncroEnd As String() = {"ED0", "G59XYC", "N12", " "}

    <Fact>
    Public Sub BavelloniSyncro_PadsLotThicknessAndBarcode()
        Dim lines = Export(Sub(f) f.Bavelloni_Syncro("1/2", folder, CodLote, 2, 4, "FLOAT4"), Exporter(TrimmedSheet(), Sheet(1, 0, 0)), "123.opt")

        Dim expected As New List(Of String)
        ' The lot code is padded to eight digits and followed by ___ and the sheet number. Length
        ' and width are in tenths, thickness is padded to four digits, and the product is
        ' space-padded to 16 characters.
        expected.AddRange({"%1", "N1(00000123___1)", "N2E30000=32300E30001=22700E30002=0004", "N3E30003=0001E30005=0000", "N4E30004=0", "N5(FLOAT4          )"})
        expected.AddRange(SyncroBlock)
        expected.AddRange(SyncroStart)
        ' Here the values are in mm with one decimal. L8 is 90 for a vertical line and 0 for a
        ' horizontal one. Both cuts are shifted by 20, and the bottom trim line, ending at 3230,
        ' comes last.
        expected.AddRange({"L6=20.0L7=0.0L8=90L13=20.0L14=2270.0G77H9030",
                           "L6=1020.0L7=20.0L8=90L13=1020.0L14=2270.0G77H9030",
                           "L6=20.0L7=620.0L8=0L13=1020.0L14=620.0G77H9030",
                           "L6=20.0L7=20.0L8=0L13=3230.0L14=20.0G77H9030"})
        expected.AddRange(SyncroEnd)
        expected.AddRange({"%2", "N1(00000123___2)", "N2E30000=20000E30001=10000E30002=0004", "N3E30003=0001E30005=0000", "N4E30004=0", "N5(FLOAT4          )"})
        expected.AddRange(SyncroBlock)
        expected.AddRange(SyncroStart)
        ' A sheet without trims still gets its trim lines, at 0.
        expected.AddRange({"L6=0.0L7=0.0L8=90L13=0.0L14=1000.0G77H9030",
                           "L6=500.0L7=0.0L8=90L13=500.0L14=1000.0G77H9030",
                           "L6=500.0L7=400.0L8=0L13=2000.0L14=400.0G77H9030",
                           "L6=0.0L7=0.0L8=0L13=2000.0L14=0.0G77H9030"})
        expected.AddRange(SyncroEnd)
        Assert.Equal(expected, lines)

        ' With unequal trims the last trim line still ends at the sheet's length, shifted by EsbY.
        lines = Export(Sub(f) f.Bavelloni_Syncro("1/1", folder, CodLote, 1, 4, "FLOAT4"), Exporter(Sheet(0, 10, 15)), "123.opt")
        ' The last four lines are SyncroEnd, so Length - 5 is the last trim line. With EsbX 10 and
        ' EsbY 15 it starts at X 15 and Y 10 and ends at 2000 + 15 = 2015.
        Assert.Equal("L6=15.0L7=10.0L8=0L13=2015.0L14=10.0G77H9030", lines(lines.Length - 5))
    End Sub

    <Fact>
    Public Sub BavelloniREV372PR_CutsLongBarcodeAndTrimsOnlyWhereThereIsTrim()
        ' The second sheet has a left trim (EsbY) and none at the bottom (EsbX).
        Dim lines = Export(Sub(f) f.Bavelloni_REV372PR("1/2", folder, CodLote, 2, 12, "FLOAT4-EXTRA-CLEAR-LOWE"), Exporter(TrimmedSheet(), Sheet(1, 0, 15)), "123.opt")

        Dim expected As New List(Of String)
        expected.AddRange({"%1", "N1(00000123___1)", "N2E30000=32300E30001=22700E30002=0012", "N3E30003=0001E30005=0000", "N4E30004=0", "N5(FLOAT4-EXTRA-CLE)"})
        expected.AddRange(SyncroBlock)
        expected.Add("M02")
        expected.AddRange(SyncroStart)
        expected.AddRange({"L6=20.0L7=0.0L8=90L13=20.0L14=2270.0G77H9030",
                           "L6=1020.0L7=20.0L8=90L13=1020.0L14=2270.0G77H9030",
                           "L6=20.0L7=620.0L8=0L13=1020.0L14=620.0G77H9030",
                           "L6=20.0L7=20.0L8=0L13=3230.0L14=20.0G77H9030"})
        expected.AddRange(SyncroEnd)
        ' 20150 is (2000 + 15) × 10: EsbY adds to the length, while the width stays 10000 because
        ' EsbX is 0.
        expected.AddRange({"%2", "N1(00000123___2)", "N2E30000=20150E30001=10000E30002=0012", "N3E30003=0001E30005=0000", "N4E30004=0", "N5(FLOAT4-EXTRA-CLE)"})
        expected.AddRange(SyncroBlock)
        expected.Add("M02")
        expected.AddRange(SyncroStart)
        ' With EsbX 0 there is no bottom trim line, only the left trim at 15 and the two cuts
        ' shifted by 15 along X.
        expected.AddRange({"L6=15.0L7=0.0L8=90L13=15.0L14=1000.0G77H9030",
                           "L6=515.0L7=0.0L8=90L13=515.0L14=1000.0G77H9030",
                           "L6=515.0L7=400.0L8=0L13=2015.0L14=400.0G77H9030"})
        expected.AddRange(SyncroEnd)
        Assert.Equal(expected, lines)

        ' With unequal trims the last trim line still ends at the sheet's length, shifted by EsbY.
        lines = Export(Sub(f) f.Bavelloni_REV372PR("1/1", folder, CodLote, 1, 12, "FLOAT4"), Exporter(Sheet(0, 10, 15)), "123.opt")
        Assert.Equal("L6=15.0L7=10.0L8=0L13=2015.0L14=10.0G77H9030", lines(lines.Length - 5))
    End Sub

    <Fact>
    Public Sub Intermac_WritesPatternsWithCncAxesAndCuttings()
        ' One second is subtracted because the header's time has whole-second precision, so it can
        ' read earlier than the start time.
        Dim before = Date.Now.AddSeconds(-1)
        Dim lines = Export(Sub(f) f.Intermac_Intermac("1/2", folder, CodLote, 2, 4, "FLOAT4", "Float 4mm", True, "2.5.1"),
                           Exporter(TrimmedSheet(), Sheet(1, 0, 0)), "123.CNI")

        ' lines(3) is "Date=" plus the write time. It is parsed with the invariant culture to
        ' check it falls within the run, then used as-is in the expected lines.
        Dim written = Date.ParseExact(lines(3).Substring("Date=".Length), "yyyy/MM/dd, HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Assert.InRange(written, before, Date.Now)
        ' Width and Height include the trims, with three decimals. Each deeper CNC level is
        ' indented two more spaces. A trimmed sheet's cuttings begin with its two trim lines, and
        ' the untrimmed sheet has none.
        Assert.Equal({"[Header]", "OTDCutVersion=2.10", "Dimension=mm", lines(3), "", "[Signature]", "Creator=BrirobexGlass, 2.5.1", "",
                      "[Pattern]", "GlassID=FLOAT4", "GlassDescription=Float 4mm", "GlassThickness=4.000", "GlassStructured=0", "GlassCoated=1",
                      "Pieces=1", "Width=3230.000", "Height=2270.000", "TrimLeft=20.000", "TrimBottom=20.000",
                      "X=1200.000", "  Y=600.000", "    Z=300.000", "      W=150.000", "        V=75.000", "          A=25.000", "",
                      "[Cuttings]",
                      "x=20.000 y=1.000 X=20.000 Y=2269.000",
                      "x=21.000 y=20.000 X=3210.000 Y=20.000",
                      "x=1020.000 y=20.000 X=1020.000 Y=2270.000",
                      "x=20.000 y=620.000 X=1020.000 Y=620.000",
                      "[Pattern]", "GlassID=FLOAT4", "GlassDescription=Float 4mm", "GlassThickness=4.000", "GlassStructured=0", "GlassCoated=1",
                      "Pieces=1", "Width=2000.000", "Height=1000.000", "TrimLeft=0.000", "TrimBottom=0.000",
                      "X=2000.000", "",
                      "[Cuttings]",
                      "x=500.000 y=0.000 X=500.000 Y=1000.000",
                      "x=500.000 y=400.000 X=2000.000 Y=400.000"}, lines)
    End Sub

    <Fact>
    Public Sub SepararCnc_SplitsSheetCncIntoAxesAndHexValues()
        Dim fensa As New FensaRia.FensaRia

        ' Calling the object with the CNC string returns the axis-and-hex text and also fills
        ' txtcnc, NoCuttings_CNC, CNC_Dados and CNC_Dados_Numeric.
        Dim cnc = fensa(TrimmedSheet().getCNC)

        ' Each level is its mm value times ten, in hex: 1200 → 12000 → 2EE0. The fifth and sixth
        ' levels are lettered Q and R here, while the Intermac pattern uses V and A.
        Assert.Equal("X2EE0Y1770ZBB8W5DCQ2EERFA", cnc)
        Assert.Equal(cnc, fensa.txtcnc)
        Assert.Equal(6, fensa.NoCuttings_CNC)
        Assert.Equal({"X", "Y", "Z", "W", "Q", "R"}, fensa.CNC_Dados.Take(6).Select(Function(d) d.Var))
        Assert.Equal({"2EE0", "1770", "BB8", "5DC", "2EE", "FA"}, fensa.CNC_Dados.Take(6).Select(Function(d) d.medida))
        ' CNC_Dados_Numeric holds the same tenths in decimal.
        Assert.Equal({"12000", "6000", "3000", "1500", "750", "250"}, fensa.CNC_Dados_Numeric.Take(6).Select(Function(d) d.medida))
    End Sub

    <Fact>
    Public Sub ReDimPedidos_ResizesAndClearsOrders()
        Dim fensa As New FensaRia.FensaRia
        ' A new FensaRia already has an element 0 in Lpedidos.
        fensa.Lpedidos(0).Cod_OP = "OP1"

        ' ReDim_Pedidos(40) gives an upper bound of 40 and does not keep the earlier contents, so
        ' Cod_OP goes back to Nothing.
        fensa.ReDim_Pedidos(40)

        Assert.Equal(40, fensa.Lpedidos.GetUpperBound(0))
        Assert.Null(fensa.Lpedidos(0).Cod_OP)
    End Sub

End Class
