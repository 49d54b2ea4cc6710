' Writes the optimiser's cut layouts as text files for several glass-cutting controllers. Each
' export method asks for a file name through the shared SaveFileDialog1, returns without writing
' anything on cancel, then takes the first NoUsedSheets entries of indexListaDeChapas, looks each
' one up in infoSheet, and emits a sheet header, trim cuts for EsbY and EsbX, and one or two lines
' per Cut, with every cut shifted by the trims. infoSheet and indexListaDeChapas must be filled
' before any export runs. The CNC string parsers share the CNC_Dados arrays, and the default
' property also updates txtcnc, NoCuttings_CNC and NossoCnc.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Partial Public Class FensaRia

    ''' <summary>
    ''' Declared with upper bound 1, so it starts with two elements; ReDim_Pedidos replaces it with
    ''' a new array of the requested size.
    ''' </summary>
    Public Lpedidos(1) As Pedidos                        'Estrutura de gravação dos pedidos no Optisteel
    ''' <summary>
    ''' Upper bound 10000 gives indices 0 to 10000, and the CNC parsers index CNC_Dados and
    ''' CNC_Dados_Numeric by token count, so a parsed string must stay within 10001 entries.
    ''' </summary>
    Public File_N_Dat(10000) As Exportar_File_N_Dat      'Estrutura de gravação do N.DAT no Optisteel
    Public File_Linhas_Dat(10000) As Exportar_File_Linhas_Dat 'Estrutura do Ficheiro de Linhas Cnc no Optisteel
    Public File_Struct(10000) As Struct_CNC              'Estrutura onde fica o CNC do Optisteel
    Public CNC_Dados_Numeric(10000) As Estrutura_Cnc2
    Public CNC_Dados(10000) As Estrutura_Cnc             'Estrutura para mostrar 1 variavél (X,Y,Z)
    Public Forma_Linha(10000) As FormaLinha

    ''' <summary>
    ''' Set by the default property only when it reaches the last token; an empty input returns
    ''' whatever the previous call left here.
    ''' </summary>
    Private NossoCnc As String

    ''' <summary>
    ''' Concatenation of every token the default property parses, with letters as they are and
    ''' measures as hexadecimal text of the value times 10.
    ''' </summary>
    Public txtcnc As String
    ''' <summary>
    ''' Counts the non-numeric tokens seen by the default property; it is reset at the start of each
    ''' call.
    ''' </summary>
    Public NoCuttings_CNC As Integer

    ''' <summary>
    ''' Indexed through indexListaDeChapas, so the i-th used sheet is
    ''' infoSheet(indexListaDeChapas(i)), not infoSheet(i).
    ''' </summary>
    Public infoSheet() As SheetInfo
    Public indexListaDeChapas() As Integer

    ''' <summary>
    ''' One dialog instance is shared by every export; the Filter set by Intermac_Intermac is never
    ''' cleared, so later exports show it too.
    ''' </summary>
    Private SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog

#Region "Exportar Ficheiros Máquinas"
#Region "Turomas Turomas"
    ''' <summary>
    ''' Writes one .R01 file in which each used sheet is a block framed by Chr(2) and Chr(3),
    ''' holding a three-digit P program number, H/L sheet size and GX/G1X move pairs, with every
    ''' coordinate multiplied by 10.
    ''' </summary>
    Public Sub Turomas_Turomas(lblchapa As String, V_Maquinas_Pasta As String, CodLote As String, NoUsedSheets As Integer, Chapa_Espessura As Integer, Chapa_CodChapa As String)

        Dim i As Integer
        Dim indexEndar As Integer
        Dim indexGerar As Integer

        Dim sqelemTX As Integer
        Dim sqelemTY As Integer

        Dim ListOfCuts As Cut
        Dim NoCuttings, EsbY, EsbX As Integer
        Dim CurrentSheet As SheetInfo = Nothing
        Dim SeparadorOpti As Integer
        Dim ChapaIdx As Integer

        ' lblchapa must hold an integer before a "/": "3/7" gives ChapaIdx 2, while text without a
        ' slash makes IndexOf return -1, and Remove(-1) throws.
        SeparadorOpti = lblchapa.ToString.IndexOf("/")
        ChapaIdx = Int(lblchapa.ToString.Remove(SeparadorOpti)) - 1

        Dim NomeFicheiro As String = ""
        Dim PathFicheiro As String = String.Empty

        PathFicheiro = V_Maquinas_Pasta
        SaveFileDialog1.InitialDirectory = PathFicheiro
        SaveFileDialog1.FileName = CodLote

        ' Cancelling returns before the StreamWriter is created, so no file is touched.
        Dim resultSaveDialog As Boolean = SaveFileDialog1.ShowDialog() = DialogResult.OK
        If resultSaveDialog Then
            NomeFicheiro = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        ' ".R01" is appended to whatever name the dialog returns, and False overwrites an existing
        ' file; ASCII encoding turns non-ASCII characters into '?'.
        Dim sw As New StreamWriter(NomeFicheiro + ".R01", False, System.Text.Encoding.ASCII)

        ' With NoUsedSheets 0 the loop never runs, and an empty file is still written.
        For i = 0 To NoUsedSheets - 1
            CurrentSheet = infoSheet(indexListaDeChapas(i))
            NoCuttings = CurrentSheet.getNoCuttings

            EsbY = CurrentSheet.getEsbY
            EsbX = CurrentSheet.getEsbX

            'Inicio do Ficheiro
            sw.WriteLine()
            sw.Write(Chr(2))
            sw.WriteLine()
            ' The three tests pad the sheet number to three digits: sheet 7 gives P007, 42 gives
            ' P042, 150 gives P150.
            If i + 1 > 99 Then sw.WriteLine("P" + (i + 1).ToString)
            If i + 1 > 9 Then If i + 1 < 100 Then sw.WriteLine("P0" + (i + 1).ToString)
            If i + 1 < 10 Then sw.WriteLine("P00" + (i + 1).ToString)

            sw.WriteLine("/ Exported by BrirobexGlass  -  DLL Ver. 16.1.2015.6")
            sw.WriteLine("N01")
            ' H adds EsbY to the width and L adds EsbX to the length, while each cut adds EsbY to
            ' X and EsbX to Y.
            sw.WriteLine("H" + ((CurrentSheet.getWidth + EsbY) * 10).ToString)
            sw.WriteLine("L" + ((CurrentSheet.getLength + EsbX) * 10).ToString)

            ' Vertical trim at X=EsbY over the full height: EsbY 20 and width 3000 give GX200Y0
            ' then G1X200Y30200.
            If EsbY > 0 Then
                sw.Write("GX" + (EsbY * 10).ToString + "Y0")
                sw.WriteLine()
                sw.Write("G1X" + (EsbY * 10).ToString + "Y" + ((CurrentSheet.getWidth + EsbY) * 10).ToString)
                sw.WriteLine()
            End If

            ' When both trims exist the horizontal trim starts at EsbY+1, one unit past the
            ' vertical trim line, and it ends at getLength*10 without adding EsbY.
            If EsbX > 0 Then
                If EsbY > 0 Then
                    sw.Write("GX" + ((EsbY + 1) * 10).ToString + "Y" + (EsbX * 10).ToString)
                Else
                    sw.Write("GX0Y" + (EsbX * 10).ToString)
                End If
                sw.WriteLine()
                sw.Write("G1X" + (CurrentSheet.getLength * 10).ToString + "Y" + (EsbX * 10).ToString)
                sw.WriteLine()
            End If

            ' Each Cut becomes a rapid move to its top point and a cut to its bottom point.
            For indexEndar = 0 To NoCuttings - 1
                Dim sqElemCompleto As String
                Dim sqelemBXBY As String
                Dim sqElemT As Integer
                Dim sqelemB As Integer
                Dim index As Integer = 0

                ListOfCuts = CurrentSheet.getCut(indexEndar)

                ' Each point is shifted by the trims and then scaled: Tx 100 with EsbY 20 gives
                ' X1200.
                sqelemTX = (ListOfCuts.getTx + EsbY) * 10
                sqelemTY = (ListOfCuts.getTy + EsbX) * 10
                sqElemCompleto = "GX" + sqelemTX.ToString + "Y" + sqelemTY.ToString

                sqelemBXBY = "G1X" + ((ListOfCuts.getBx + EsbY) * 10).ToString + "Y" + ((ListOfCuts.getBy + EsbX) * 10).ToString
                sw.Write(sqElemCompleto)
                sw.WriteLine()
                sw.Write(sqelemBXBY)
                sw.WriteLine()

            Next

            ' Chr(3) closes the sheet block opened by Chr(2); three blank lines separate it from
            ' the next sheet.
            sw.Write(Chr(3))
            sw.WriteLine()

            sw.WriteLine()
            sw.WriteLine()
            sw.WriteLine()
        Next
        sw.Close()

        ' The message shows the name chosen in the dialog, without the .R01 suffix that the
        ' written file carries.
        MsgBox("Optimização gravada com sucesso na Pasta : " + SaveFileDialog1.FileName)

    End Sub
#End Region

#Region "TecnoMetal"
    ''' <summary>
    ''' Same sheet loop and scaling as Turomas_Turomas, but with an unpadded P number, no
    ''' Chr(2)/Chr(3) framing, a space after H and L, and a T angle on every G0 move.
    ''' </summary>
    Public Sub TecnoMetal(lblchapa As String, V_Maquinas_Pasta As String, CodLote As String, NoUsedSheets As Integer, Chapa_Espessura As Integer, Chapa_CodChapa As String)
        Dim i As Integer
        Dim indexEndar As Integer
        Dim indexGerar As Integer

        Dim sqelemTX As Integer
        Dim sqelemTY As Integer

        Dim ListOfCuts As Cut
        Dim NoCuttings, EsbY, EsbX As Integer
        Dim CurrentSheet As SheetInfo = Nothing
        Dim SeparadorOpti As Integer
        Dim ChapaIdx As Integer

        SeparadorOpti = lblchapa.ToString.IndexOf("/")
        ChapaIdx = Int(lblchapa.ToString.Remove(SeparadorOpti)) - 1

        Dim NomeFicheiro As String = ""
        Dim PathFicheiro As String = String.Empty

        PathFicheiro = V_Maquinas_Pasta
        SaveFileDialog1.InitialDirectory = PathFicheiro
        SaveFileDialog1.FileName = CodLote

        Dim resultSaveDialog As Boolean = SaveFileDialog1.ShowDialog() = DialogResult.OK
        If resultSaveDialog Then
            NomeFicheiro = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        Dim sw As New StreamWriter(NomeFicheiro + ".R01", False, System.Text.Encoding.ASCII)
        For i = 0 To NoUsedSheets - 1
            CurrentSheet = infoSheet(indexListaDeChapas(i))
            NoCuttings = CurrentSheet.getNoCuttings

            EsbY = CurrentSheet.getEsbY
            EsbX = CurrentSheet.getEsbX

            'Inicio do Ficheiro
            sw.WriteLine("P" + (i + 1).ToString)
            sw.WriteLine("/ Exported by BrirobexGlass")
            sw.WriteLine("N1")
            sw.WriteLine("H " + ((CurrentSheet.getWidth + EsbY) * 10).ToString)
            sw.WriteLine("L " + ((CurrentSheet.getLength + EsbX) * 10).ToString)


            If EsbY > 0 Then
                sw.Write("G0X" + (EsbY * 10).ToString + "Y0T90")
                sw.WriteLine()
                sw.Write("G1X" + (EsbY * 10).ToString + "Y" + ((CurrentSheet.getWidth + EsbY) * 10).ToString)
                sw.WriteLine()
            End If

            If EsbX > 0 Then
                If EsbY > 0 Then
                    sw.Write("G0X" + ((EsbY + 1) * 10).ToString + "Y" + (EsbX * 10).ToString + "T0")
                Else
                    sw.Write("G0X0Y" + (EsbX * 10).ToString + "T0")
                End If
                sw.WriteLine()
                sw.Write("G1X" + (CurrentSheet.getLength * 10).ToString + "Y" + (EsbX * 10).ToString)
                sw.WriteLine()
            End If

            For indexEndar = 0 To NoCuttings - 1
                Dim sqElemCompleto As String
                Dim sqelemBXBY As String
                Dim sqElementoT As String
                Dim index As Integer = 0

                ListOfCuts = CurrentSheet.getCut(indexEndar)

                ' A cut whose top and bottom X are equal is vertical and gets T90: Tx=Bx=500 gives
                ' T90, any other cut gets T0.
                If (ListOfCuts.getTx.ToString = ListOfCuts.getBx.ToString) Then
                    sqElementoT = "T90"
                Else
                    sqElementoT = "T0"
                End If

                sqElemCompleto = "G0X" + ((ListOfCuts.getTx + EsbY) * 10).ToString + "Y" + ((ListOfCuts.getTy + EsbX) * 10).ToString + sqElementoT

                sqelemBXBY = "G1X" + ((ListOfCuts.getBx + EsbY) * 10).ToString + "Y" + ((ListOfCuts.getBy + EsbX) * 10).ToString
                sw.Write(sqElemCompleto)
                sw.WriteLine()
                sw.Write(sqelemBXBY)
                sw.WriteLine()

            Next

            ' A single blank line separates sheets, where Turomas_Turomas uses the end marker and
            ' three blank lines.
            sw.WriteLine()
        Next
        sw.Close()

        MsgBox("Optimização gravada com sucesso na Pasta : " + SaveFileDialog1.FileName)
    End Sub
#End Region

#Region "Ficheiros SYNCRO"
    ''' <summary>
    ''' Writes a .opt file with a %n header per sheet, N1–N5 identification lines, a fixed
    ''' controller sequence, and one L6/L7/L8/L13/L14…G77H9030 line per cut; cut coordinates get
    ''' ".0" and, unlike the E3000x sheet sizes, are not multiplied by 10.
    ''' </summary>
    Public Sub Bavelloni_Syncro(
        lblchapa As String, V_Maquinas_Pasta As String, CodLote As String, NoUsedSheets As Integer, Chapa_Espessura As Integer, Chapa_CodChapa As String
    )
        Dim i As Integer

        Dim ListOfCuts As Cut
        Dim NoCuttings, EsbY, EsbX As Integer
        Dim CurrentSheet As SheetInfo = Nothing
        Dim SeparadorOpti As Integer
        Dim ChapaIdx As Integer

        SeparadorOpti = lblchapa.ToString.IndexOf("/")
        ChapaIdx = Int(lblchapa.ToString.Remove(SeparadorOpti)) - 1

        Dim NomeFicheiro As String = ""
        Dim PathFicheiro As String = String.Empty

        PathFicheiro = V_Maquinas_Pasta
        SaveFileDialog1.InitialDirectory = PathFicheiro
        SaveFileDialog1.FileName = CodLote

        Dim resultSaveDialog As Boolean = SaveFileDialog1.ShowDialog() = DialogResult.OK
        If resultSaveDialog Then
            NomeFicheiro = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        Dim sw As New StreamWriter(NomeFicheiro + ".opt", False, System.Text.Encoding.ASCII)

        For i = 0 To NoUsedSheets - 1

            CurrentSheet = infoSheet(indexListaDeChapas(i))
            NoCuttings = CurrentSheet.getNoCuttings

            EsbY = CurrentSheet.getEsbY
            EsbX = CurrentSheet.getEsbX

            sw.WriteLine("%" + (i + 1).ToString)
            Dim index As Integer = 0

            Dim auxCharCodLote As String = ""
            Dim auxCharchapa As String = ""
            Dim auxCharChapaLado As String = ""
            Dim auxCharChapaCodBarras As String = ""
            Dim auxCharCodIntChapa As String = ""

            Dim i_Endar As Integer

            ' The loop runs from CodLote.Length to 7, prepending 8-Length zeros, so "123" becomes
            ' "00000123"; a lot code of 8 or more characters gets none.
            For i_Endar = CodLote.Length To 7
                auxCharCodLote += "0"
            Next
            auxCharCodLote += CodLote

            ' Underscores pad the sheet number to four characters, so lot "123" and sheet 5 give
            ' N1(00000123___5).
            For i_Endar = (i + 1).ToString.Length To 3
                auxCharCodLote += "_"
            Next

            auxCharCodLote += (i + 1).ToString
            sw.WriteLine("N1(" & auxCharCodLote & ")")

            ' E30000 takes length plus EsbY and E30001 width plus EsbX, both times 10; thickness
            ' is zero-padded to four digits, so 4 gives E30002=0004.
            auxCharchapa = "E30000=" & ((CurrentSheet.getLength + EsbY) * 10).ToString & "E30001=" & ((CurrentSheet.getWidth + EsbX) * 10).ToString & "E30002="
            For i_Endar = Chapa_Espessura.ToString.Length To 3
                auxCharchapa += "0"
            Next
            auxCharchapa += Chapa_Espessura.ToString

            sw.WriteLine("N2" & auxCharchapa + "")
            sw.WriteLine("N3" & "E30003=0001" & "E30005=0000")
            sw.WriteLine("N4" & "E30004=0")

            ' The barcode field is exactly 16 characters: shorter codes are padded with spaces,
            ' longer ones cut to their first 16.
            If (Chapa_CodChapa.ToString.Length < 16) Then
                auxCharChapaCodBarras = Chapa_CodChapa.ToString

                For i_Endar = Chapa_CodChapa.ToString.Length To 15
                    auxCharChapaCodBarras += " "
                Next
            Else
                auxCharChapaCodBarras = Chapa_CodChapa.ToString.Substring(0, 16)
            End If

            sw.WriteLine("N5(" & auxCharChapaCodBarras & ")")
            ' This block is written unchanged for every sheet; only the N1, N2 and N5 lines and
            ' the cut lines vary.
            sw.WriteLine("(NUM SYNCRO)")
            sw.WriteLine("E10028=0")
            sw.WriteLine("G77H9100")
            sw.WriteLine("M96")
            sw.WriteLine("G77N10N12")
            sw.WriteLine("G79E20002=0N6")
            sw.WriteLine("E30004=E30004+1")
            sw.WriteLine("G76N4N4")
            sw.WriteLine("N6G77H9101")
            sw.WriteLine("N10")
            sw.WriteLine("G59XL170YL171CL172")
            sw.WriteLine("EDL172")
            sw.WriteLine("L918=0")
            ' The vertical trim line is written even when EsbY is 0, running at X=EsbY from Y=0 to
            ' width plus EsbX with L8=90.
            sw.WriteLine("L6=" & EsbY.ToString & ".0" & "L7=0.0" & "L8=90" & "L13=" & EsbY.ToString & ".0" & "L14=" & (CurrentSheet.getWidth + EsbX).ToString & ".0" & "G77H9030")
            Dim indexEndar As Integer
            For indexEndar = 0 To NoCuttings - 1

                ListOfCuts = CurrentSheet.getCut(indexEndar)

                sw.Write("L6=" & (ListOfCuts.getTx + EsbY).ToString & ".0")
                sw.Write("L7=" & (ListOfCuts.getTy + EsbX).ToString & ".0")
                ' L8 gives the cut angle: 90 when top and bottom X match, otherwise 0.
                If (ListOfCuts.getTx.ToString = ListOfCuts.getBx.ToString) Then
                    sw.Write("L8=90")
                Else
                    sw.Write("L8=0")
                End If
                sw.Write("L13=" & (ListOfCuts.getBx + EsbY).ToString & ".0")
                sw.Write("L14=" & (ListOfCuts.getBy + EsbX).ToString & ".0" & "G77H9030")
                sw.WriteLine()
            Next

            ' The horizontal trim is written after the cuts, at Y=EsbX from X=EsbY to length plus
            ' EsbY.
            sw.WriteLine("L6=" & (0 + EsbY).ToString & ".0" & "L7=" & (EsbX).ToString & ".0" & "L8=0" & "L13=" & (CurrentSheet.getLength + EsbY).ToString & ".0" & "L14=" & (EsbX).ToString & ".0" & "G77H9030")
            sw.WriteLine("ED0")
            sw.WriteLine("G59XYC")
            sw.WriteLine("N12")
            sw.WriteLine(" ")

        Next
        sw.Close()

        MsgBox("Optimização gravada com sucesso na Pasta : " + SaveFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Same parameters, extension, lot and sheet padding and per-cut lines as the other .opt
    ''' exporter above, so a change to the shared header or cut format must be made in both methods.
    ''' </summary>
    Public Sub Bavelloni_REV372PR(
        lblchapa As String, V_Maquinas_Pasta As String, CodLote As String, NoUsedSheets As Integer, Chapa_Espessura As Integer, Chapa_CodChapa As String
    )
        Dim i As Integer

        Dim ListOfCuts As Cut
        Dim NoCuttings, EsbY, EsbX As Integer
        Dim CurrentSheet As SheetInfo = Nothing
        Dim SeparadorOpti As Integer
        Dim ChapaIdx As Integer

        SeparadorOpti = lblchapa.ToString.IndexOf("/")
        ChapaIdx = Int(lblchapa.ToString.Remove(SeparadorOpti)) - 1

        Dim NomeFicheiro As String = ""
        Dim PathFicheiro As String = String.Empty

        PathFicheiro = V_Maquinas_Pasta
        SaveFileDialog1.InitialDirectory = PathFicheiro
        SaveFileDialog1.FileName = CodLote

        Dim resultSaveDialog As Boolean = SaveFileDialog1.ShowDialog() = DialogResult.OK
        If resultSaveDialog Then
            NomeFicheiro = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        Dim sw As New StreamWriter(NomeFicheiro + ".opt", False, System.Text.Encoding.ASCII)

        For i = 0 To NoUsedSheets - 1

            CurrentSheet = infoSheet(indexListaDeChapas(i))
            NoCuttings = CurrentSheet.getNoCuttings

            EsbY = CurrentSheet.getEsbY
            EsbX = CurrentSheet.getEsbX

            sw.WriteLine("%" + (i + 1).ToString)
            Dim index As Integer = 0

            Dim auxCharCodLote As String = ""
            Dim auxCharchapa As String = ""
            Dim auxCharChapaLado As String = ""
            Dim auxCharChapaCodBarras As String = ""
            Dim auxCharCodIntChapa As String = ""

            Dim i_Endar As Integer

            For i_Endar = CodLote.Length To 7
                auxCharCodLote += "0"
            Next
            auxCharCodLote += CodLote

            For i_Endar = (i + 1).ToString.Length To 3
                auxCharCodLote += "_"
            Next

            auxCharCodLote += (i + 1).ToString
            sw.WriteLine("N1(" & auxCharCodLote & ")")

            auxCharchapa = "E30000=" & ((CurrentSheet.getLength + EsbY) * 10).ToString & "E30001=" & ((CurrentSheet.getWidth + EsbX) * 10).ToString & "E30002="
            For i_Endar = Chapa_Espessura.ToString.Length To 3
                auxCharchapa += "0"
            Next
            auxCharchapa += Chapa_Espessura.ToString

            sw.WriteLine("N2" & auxCharchapa + "")
            sw.WriteLine("N3" & "E30003=0001" & "E30005=0000")
            sw.WriteLine("N4" & "E30004=0")

            If (Chapa_CodChapa.ToString.Length < 16) Then
                auxCharChapaCodBarras = Chapa_CodChapa.ToString

                For i_Endar = Chapa_CodChapa.ToString.Length To 15
                    auxCharChapaCodBarras += " "
                Next
            Else
                auxCharChapaCodBarras = Chapa_CodChapa.ToString.Substring(0, 16)
            End If

            sw.WriteLine("N5(" & auxCharChapaCodBarras & ")")
            sw.WriteLine("(NUM SYNCRO)")
            sw.WriteLine("E10028=0")
            sw.WriteLine("G77H9100")
            sw.WriteLine("M96")
            sw.WriteLine("G77N10N12")
            sw.WriteLine("G79E20002=0N6")
            sw.WriteLine("E30004=E30004+1")
            sw.WriteLine("G76N4N4")
            sw.WriteLine("N6G77H9101")
            sw.WriteLine("M02")
            sw.WriteLine("N10")
            sw.WriteLine("G59XL170YL171CL172")
            sw.WriteLine("EDL172")
            sw.WriteLine("L918=0")
            ' Unlike Bavelloni_Syncro, each trim line is written only where there is that trim,
            ' and M02 follows the N6 block.
            If EsbY > 0 Then
                sw.WriteLine("L6=" & EsbY.ToString & ".0" & "L7=0.0" & "L8=90" & "L13=" & EsbY.ToString & ".0" & "L14=" & (CurrentSheet.getWidth + EsbX).ToString & ".0" & "G77H9030")
            End If

            Dim indexEndar As Integer
            For indexEndar = 0 To NoCuttings - 1

                ListOfCuts = CurrentSheet.getCut(indexEndar)

                sw.Write("L6=" & (ListOfCuts.getTx + EsbY).ToString & ".0")
                sw.Write("L7=" & (ListOfCuts.getTy + EsbX).ToString & ".0")
                If (ListOfCuts.getTx.ToString = ListOfCuts.getBx.ToString) Then
                    sw.Write("L8=90")
                Else
                    sw.Write("L8=0")
                End If
                sw.Write("L13=" & (ListOfCuts.getBx + EsbY).ToString & ".0")
                sw.Write("L14=" & (ListOfCuts.getBy + EsbX).ToString & ".0" & "G77H9030")
                sw.WriteLine()
            Next

            ' The horizontal trim still comes after the cuts, as in the other .opt exporter.
            If EsbX > 0 Then
                sw.WriteLine("L6=" & (0 + EsbY).ToString & ".0" & "L7=" & (EsbX).ToString & ".0" & "L8=0" & "L13=" & (CurrentSheet.getLength + EsbY).ToString & ".0" & "L14=" & (EsbX).ToString & ".0" & "G77H9030")
            End If
            sw.WriteLine("ED0")
            sw.WriteLine("G59XYC")
            sw.WriteLine("N12")
            sw.WriteLine(" ")

        Next
        sw.Close()

        MsgBox("Optimização gravada com sucesso na Pasta : " + SaveFileDialog1.FileName)
    End Sub
#End Region

#Region "Intermac"
    ''' <summary>
    ''' Writes one text file with [Header] and [Signature] sections, then a [Pattern] and a
    ''' [Cuttings] section per sheet, with coordinates in mm written as integer plus ".000" and not
    ''' scaled.
    ''' </summary>
    Public Sub Intermac_Intermac(
        lblchapa As String, V_Maquinas_Pasta As String, CodLote As String, NoUsedSheets As Integer, Chapa_Espessura As Integer, Chapa_CodChapa As String,
        Descricao_Vidro As String,
        LowE As Boolean,
        Versao As String
    )
        Dim i As Integer
        Dim indexEndar As Integer

        Dim ListOfCuts As Cut
        Dim NoCuttings, EsbY, EsbX As Integer
        Dim CurrentSheet As SheetInfo = Nothing
        Dim Cnc As String = String.Empty
        Dim SeparadorOpti As Integer
        Dim ChapaIdx As Integer

        SeparadorOpti = lblchapa.ToString.IndexOf("/")
        ChapaIdx = Int(lblchapa.ToString.Remove(SeparadorOpti)) - 1

        Dim NomeFicheiro As String = ""
        Dim PathFicheiro As String = String.Empty

        PathFicheiro = V_Maquinas_Pasta
        SaveFileDialog1.InitialDirectory = PathFicheiro
        SaveFileDialog1.FileName = CodLote
        ' The filter only suggests .CNI; the file is written under the exact name returned by the
        ' dialog, with no extension added.
        SaveFileDialog1.Filter = "Ficheiro de Optimização|*.CNI"

        Dim resultSaveDialog As Boolean = SaveFileDialog1.ShowDialog() = DialogResult.OK
        If resultSaveDialog Then
            NomeFicheiro = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        Dim contadorNoCuts As Integer = 0

        Dim ano As String
        Dim mes As String
        Dim dia As String
        Dim hora As String
        Dim minuto As String
        Dim segundo As String
        Dim ValDate As String

        Dim tamanhoLinhas As Integer
        Dim tamanhoColunas As Integer

        Dim Ficheiro As StreamWriter = New StreamWriter(NomeFicheiro, False, System.Text.Encoding.ASCII)
        Ficheiro.WriteLine("[Header]")
        Ficheiro.WriteLine("OTDCutVersion=2.10")
        Ficheiro.WriteLine("Dimension=mm")

        ' Each date and time part is padded to two digits, so hour 9 becomes 09; the year already
        ' has four digits.
        ano = Date.Now.Year.ToString
        If ano.Length = 1 Then ano = "0" + ano
        mes = Date.Now.Month.ToString
        If mes.Length = 1 Then mes = "0" + mes
        dia = Date.Now.Day.ToString
        If dia.Length = 1 Then dia = "0" + dia
        hora = Date.Now.Hour.ToString
        If hora.Length = 1 Then hora = "0" + hora
        minuto = Date.Now.Minute.ToString
        If minuto.Length = 1 Then minuto = "0" + minuto
        segundo = Date.Now.Second.ToString
        If segundo.Length = 1 Then segundo = "0" + segundo

        ValDate = ano & "/" & mes & "/" & dia & ", " & hora & ":" & minuto & ":" & segundo

        Ficheiro.WriteLine("Date=" + ValDate)
        Ficheiro.WriteLine()
        Ficheiro.WriteLine("[Signature]")

        ' Versao is written as given, after the fixed creator text.
        Ficheiro.WriteLine("Creator=" + "BrirobexGlass, " + Versao)

        Ficheiro.WriteLine()

        For i = 0 To NoUsedSheets - 1

            CurrentSheet = infoSheet(indexListaDeChapas(i))

            NoCuttings = CurrentSheet.getNoCuttings

            EsbY = CurrentSheet.getEsbY
            EsbX = CurrentSheet.getEsbX

            ' Width= receives length plus EsbY and Height= width plus EsbX, matching TrimLeft=EsbY
            ' and TrimBottom=EsbX below.
            tamanhoLinhas = CurrentSheet.getLength + EsbY
            tamanhoColunas = CurrentSheet.getWidth + EsbX

            Ficheiro.WriteLine("[Pattern]")
            Ficheiro.WriteLine("GlassID=" + Chapa_CodChapa)
            Ficheiro.WriteLine("GlassDescription=" + Descricao_Vidro)
            Ficheiro.WriteLine("GlassThickness=" + Chapa_Espessura.ToString + ".000")
            Ficheiro.WriteLine("GlassStructured=0")
            Dim Coated As String = ""
            ' LowE maps to GlassCoated 1 or 0.
            If LowE = True Then Coated = "1" Else Coated = "0"
            Ficheiro.WriteLine("GlassCoated=" + Coated)
            Ficheiro.WriteLine("Pieces=1")
            Ficheiro.WriteLine("Width=" + tamanhoLinhas.ToString + ".000")
            Ficheiro.WriteLine("Height=" + tamanhoColunas.ToString + ".000")
            Ficheiro.WriteLine("TrimLeft=" + EsbY.ToString + ".000")
            Ficheiro.WriteLine("TrimBottom=" + EsbX.ToString + ".000")

            ' V and N are stripped before the L0C–L5C codes become spaced letters; this order
            ' keeps the " V " produced by L4C, which the V removal would otherwise erase.
            Cnc = CurrentSheet.getCNC
            Dim VariableArea As String
            VariableArea = Cnc
            VariableArea = VariableArea.Replace("V", "")
            VariableArea = VariableArea.Replace("N", "")
            VariableArea = VariableArea.Replace("L0C", " X ")
            VariableArea = VariableArea.Replace("L1C", " Y ")
            VariableArea = VariableArea.Replace("L2C", " Z ")
            VariableArea = VariableArea.Replace("L3C", " W ")
            VariableArea = VariableArea.Replace("L4C", " V ")
            VariableArea = VariableArea.Replace("L5C", " A ")

            Dim espa As Integer
            Dim auxCNC As String
            auxCNC = VariableArea

            Dim iter As Integer = 0
            Dim indexListVar As String = ""

            auxCNC = auxCNC.Trim()
            Dim auxStringCnc As String = ""

            Dim indiceVar As Integer
            Dim indiceFim As Integer
            Dim itera As Integer = 0

            Dim auxString As String = ""

            Dim iterCNC As Integer

            ' Each pass takes the text up to the next space as one token; once auxCNC is empty the
            ' remaining passes see an empty token, which is not numeric, so they only write an
            ' empty Var into slot iter, beyond the entries the output loop reads.
            For iterCNC = 0 To auxCNC.Length - 1

                espa = auxCNC.IndexOf(" ")
                If (espa < 0) Then
                    espa = auxCNC.Length
                End If

                auxString = auxCNC.Substring(0, espa)

                ' A number stores medida at slot iter and advances it, while a letter stores Var
                ' without advancing, so "X 3210 Y 1200" fills slot 0 with X/3210 and slot 1 with
                ' Y/1200, leaving iter at 2.
                If (IsNumeric(auxCNC.Substring(0, espa))) Then
                    Dim valor As Integer = auxCNC.Substring(0, espa)
                    CNC_Dados_Numeric(iter).medida = valor
                    auxString = valor
                    CNC_Dados(iter).medida = auxString


                    auxStringCnc += CNC_Dados(iter).medida
                    iter += 1
                Else
                    CNC_Dados(iter).Var = auxString
                    CNC_Dados_Numeric(iter).Var = auxString

                    auxStringCnc += CNC_Dados(iter).Var
                    itera += 1
                End If

                indexListVar += auxString
                auxCNC = auxCNC.Remove(0, espa)
                auxCNC = auxCNC.Trim()

            Next

            Dim variavel As Integer
            Dim offset As String

            ' One line per parsed pair, indented two spaces per level from X to A: Y with 1200
            ' gives "  Y=1200.000"; an unmatched letter gets no indent.
            For variavel = 0 To iter - 1
                offset = ""

                Select Case CNC_Dados(variavel).Var
                    Case "X"
                        offset = ""
                    Case "Y"
                        offset = "  "
                    Case "Z"
                        offset = "    "
                    Case "W"
                        offset = "      "
                    Case "V"
                        offset = "        "
                    Case "A"
                        offset = "          "
                End Select

                Ficheiro.WriteLine(offset & CNC_Dados(variavel).Var & "=" & CNC_Dados(variavel).medida & ".000")
            Next

            Ficheiro.WriteLine()
            Ficheiro.WriteLine("[Cuttings]")

            ' The vertical trim runs from y=1 to one below width plus EsbX; the horizontal trim
            ' starts at EsbY+1, or at 1 without a vertical trim, and ends at the plain length.
            If EsbY > 0 Then
                Ficheiro.WriteLine("x=" + EsbY.ToString + ".000 y=1.000 " + "X=" + EsbY.ToString + ".000 Y=" + (CurrentSheet.getWidth + EsbX - 1).ToString + ".000")
            End If
            If EsbX > 0 Then
                If EsbY > 0 Then
                    Ficheiro.WriteLine("x=" + (EsbY + 1).ToString + ".000 y=" + EsbX.ToString + ".000 X=" + CurrentSheet.getLength.ToString + ".000 Y=" + EsbX.ToString + ".000")
                Else
                    Ficheiro.WriteLine("x=1.000 y=" + EsbX.ToString + ".000 X=" + CurrentSheet.getLength.ToString + ".000 Y=" + EsbX.ToString + ".000")
                End If
            End If

            For indexEndar = 0 To NoCuttings - 1

                ListOfCuts = CurrentSheet.getCut(indexEndar)
                ' Each cut is shifted by the trims only: Tx 100 with EsbY 20 gives x=120.000.
                Dim linhaDoVidro As String = "x=" & (ListOfCuts.getTx + EsbY).ToString & ".000 y=" & (ListOfCuts.getTy + EsbX).ToString & ".000 X=" & (ListOfCuts.getBx + EsbY).ToString & ".000 Y=" & (ListOfCuts.getBy + EsbX).ToString & ".000"

                Ficheiro.WriteLine(linhaDoVidro)

            Next

        Next

        Ficheiro.Close()

        MsgBox("Optimização gravada com sucesso na Pasta : " + SaveFileDialog1.FileName)

    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Default property, so indexing a FensaRia instance with a string calls it; it tokenises like
    ''' the Intermac parser but maps L4C and L5C to Q and R, multiplies each measure by 10, and
    ''' stores decimal text in CNC_Dados_Numeric and hexadecimal text in CNC_Dados. Example:
    ''' "L0C321" becomes tokens X and 321, and 3210 gives "C8A", so txtcnc is "XC8A".
    ''' </summary>
    Default Public ReadOnly Property SepararCnc_Bottero_Modulinea_98(ValCnc As String) As Object
        Get
            ValCnc = ValCnc.Replace("V", "")
            ValCnc = ValCnc.Replace("N", "")
            ValCnc = ValCnc.Replace("L0C", " X ")
            ValCnc = ValCnc.Replace("L1C", " Y ")
            ValCnc = ValCnc.Replace("L2C", " Z ")
            ValCnc = ValCnc.Replace("L3C", " W ")
            ValCnc = ValCnc.Replace("L4C", " Q ")
            ValCnc = ValCnc.Replace("L5C", " R ")

            Dim auxCNC As String = ValCnc
            Dim continuar As Boolean = True
            Dim espa, iterCNC, metade As Integer
            Dim indexVar As Integer = 0
            ' txtcnc and NoCuttings_CNC are reset on each call, but CNC_Dados entries beyond the
            ' new token count keep data from earlier calls.
            txtcnc = ""
            auxCNC = auxCNC.Trim()
            Dim valor As Integer
            Dim parte As String
            Dim auxStringCnc As String = ""
            indexVar = 0
            NoCuttings_CNC = 0

            For iterCNC = 0 To auxCNC.Length - 1

                espa = auxCNC.IndexOf(" ")
                ' No space left means this is the last token, so continuar turns False and the
                ' pass returns right after processing it.
                If (espa < 0) Then
                    espa = auxCNC.Length
                    continuar = False
                End If

                parte = auxCNC.Substring(0, espa)

                If (IsNumeric(auxCNC.Substring(0, espa))) Then
                    ' CInt converts the numeric text, and the product is then written in uppercase
                    ' hexadecimal, e.g. 120 becomes 1200 and "4B0".
                    valor = CInt(auxCNC.Substring(0, espa))
                    valor = valor * 10
                    CNC_Dados_Numeric(indexVar).medida = CStr(valor)
                    parte = Hex(valor)
                    CNC_Dados(indexVar).medida = parte
                    auxStringCnc += CNC_Dados(indexVar).medida
                    indexVar += 1
                Else
                    CNC_Dados(indexVar).Var = parte
                    CNC_Dados_Numeric(indexVar).Var = parte
                    auxStringCnc += CNC_Dados(indexVar).Var
                    NoCuttings_CNC += 1
                End If

                txtcnc += parte

                ' NossoCnc is assigned only here; an empty input skips the loop and returns the
                ' value left by an earlier call.
                If Not continuar Then
                    NossoCnc = txtcnc
                    metade = CInt(iterCNC / 2)
                    Return NossoCnc
                End If

                auxCNC = auxCNC.Remove(0, espa)
                auxCNC = auxCNC.Trim()
            Next

            metade = CInt(iterCNC / 2)
            Return NossoCnc
        End Get
    End Property

    ''' <summary>
    ''' ReDim without Preserve discards every existing order and leaves numero+1 empty Pedidos
    ''' elements.
    ''' </summary>
    Public Function ReDim_Pedidos(ByVal numero As Integer) As Boolean

        ReDim Lpedidos(numero)

    End Function

End Class
