' Computes bounding boxes for groups of placed items and fills the quantity labels for the pieces
' on a sheet. VH_Groups_In_Key_X_Size walks a two-level keyed input (X key, then VH key) and
' reduces each group to its TX/BX/TY/BY extremes, keeping the same two-level keys in the result.
' Preenche_Quantidades asks MostrarQTD for an "n/total" label for each piece and stores it in the
' sheet's InfoLinhasVidros slot. MostrarQTD counts down a shared LinhasVidros counter, so the
' order of calls across sheets decides each piece's number.
Imports System.Data.SqlTypes
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Math
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms


Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only X keys found in Keys_In_X_Collection are processed, and every (X, VH) pair they list
    ''' must exist in VH_Groups_In_Key_X_Collection. The result maps X key to a Collection keyed by
    ''' VH key, which holds one min/max Collection per input group.
    ''' </summary>
    Private Function VH_Groups_In_Key_X_Size(ByVal X_Collection As Collection, ByVal Keys_In_X_Collection As Collection, ByVal VH_Groups_In_Key_X_Collection As Collection)
        Dim VH_Key_Groups_Collection As New Collection
        Dim col_ChavesX1 As Collection
        For Each chave_X1 As String In X_Collection
            If Keys_In_X_Collection.Contains(chave_X1) Then
                For Each chave_VH As String In Keys_In_X_Collection.Item(chave_X1)
                    col_ChavesX1 = VH_Groups_In_Key_X_Collection.Item(chave_X1).Item(chave_VH)
                    For Each col_VH_Key_X1 As Collection In col_ChavesX1
                        ' These are the starting values for the minimum and maximum searches, so a
                        ' group with no items keeps TX=TY=65500 and BX=BY=0.
                        Dim TX As Integer = 65500
                        Dim BX As Integer = 0
                        Dim TY As Integer = 65500
                        Dim BY As Integer = 0
                        Dim min_max_VH_X1 As New Collection
                        ' The extremes span every item in all sub-collections of the group. The
                        ' get* members are late bound.
                        For Each col_VHX1 As Collection In col_VH_Key_X1
                            For i As Integer = 1 To col_VHX1.Count
                                If col_VHX1.Item(i).getTx < TX Then TX = col_VHX1.Item(i).getTx
                                If col_VHX1.Item(i).getBx > BX Then BX = col_VHX1.Item(i).getBx
                                If col_VHX1.Item(i).getTy < TY Then TY = col_VHX1.Item(i).getTy
                                If col_VHX1.Item(i).getBy > BY Then BY = col_VHX1.Item(i).getBy
                            Next
                        Next
                        min_max_VH_X1.Add(TX, "TX")
                        min_max_VH_X1.Add(BX, "BX")
                        min_max_VH_X1.Add(TY, "TY")
                        min_max_VH_X1.Add(BY, "BY")
                        ' Levels are created on first use because Collection.Add throws on a
                        ' duplicate key. Repeated keys therefore append to the existing lists.
                        If Not VH_Key_Groups_Collection.Contains(chave_X1) Then
                            Dim group_X_VH_collection_X1 As New Collection
                            Dim group_X_VH_Key_X1 As New Collection
                            group_X_VH_Key_X1.Add(min_max_VH_X1)
                            group_X_VH_collection_X1.Add(group_X_VH_Key_X1, chave_VH)
                            VH_Key_Groups_Collection.Add(group_X_VH_collection_X1, chave_X1)
                        Else
                            If Not VH_Key_Groups_Collection.Item(chave_X1).Contains(chave_VH) Then
                                Dim group_X_VH_Key_X1 As New Collection
                                group_X_VH_Key_X1.Add(min_max_VH_X1)
                                VH_Key_Groups_Collection.Item(chave_X1).Add(group_X_VH_Key_X1, chave_VH)
                            Else
                                VH_Key_Groups_Collection.Item(chave_X1).Item(chave_VH).Add(min_max_VH_X1)
                            End If
                        End If
                    Next
                Next
            End If
        Next
        Return VH_Key_Groups_Collection
    End Function

    Private Sub Preenche_Quantidades(ByVal Sheet As FensaRia.SheetInfo)
        'Loop through all pieces on current sheet.
        For i = 0 To Sheet.getNoPieces() - 1
            Dim peca As FensaRia.Piece
            Dim pecaID As Integer
            Dim Quantidade As String

            ' Index i is shared with ActualTotal(i), so each label lines up with the piece's
            ' position on the sheet.
            peca = Sheet.getUsed(i)
            pecaID = peca.getExternalID()
            Quantidade = MostrarQTD(pecaID)
            Dim k As Integer = Sheet.getSheetIndex
            InfoLinhasVidros(k).ActualTotal(i) = Quantidade

        Next

    End Sub
    Private Function MostrarQTD(ByVal vd As Integer)
        ' vidroID is a field, so this call also changes state outside the function.
        vidroID = vd
        Dim COD_OP As String = inf_vidros(vidroID).CodOP
        Dim lPos As Long = InStr(COD_OP, "/")
        Dim iPos1, iPos2 As Integer
        Dim COD_CORTE, COD_GAB As String
        COD_CORTE = String.Empty
        iPos1 = 0
        iPos2 = 0
        COD_GAB = String.Empty
        Dim Qtd As String = String.Empty
        Dim Vidro As String
        Dim x() As Char
        ' With a "/" present, COD_GAB is the text before the first space and COD_OP is the text
        ' after the first "/". For example, "G1 /345" gives "G1" and "345".
        If lPos > 0 Then
            COD_CORTE = inf_vidros(vidroID).CodLinha
            iPos1 = InStr(COD_OP, "/")
            iPos2 = InStr(COD_OP, " ")
            COD_GAB = COD_OP.Substring(0, iPos2 - 1)
            COD_OP = COD_OP.Substring(iPos1, COD_OP.Length - iPos1)
        Else
            COD_CORTE = inf_vidros(vidroID).CodLinha
            ' For example, "G1-0042-7" gives COD_GAB "G1", then COD_OP "0042-7", then "0042", and
            ' the loop strips the leading zeros to give "42".
            iPos1 = InStr(COD_OP, "-")
            COD_GAB = COD_OP.Substring(0, iPos1 - 1)
            COD_OP = COD_OP.Substring(iPos1, COD_OP.Length - iPos1)
            iPos1 = InStr(COD_OP, "-")
            If iPos1 > 0 Then
                COD_OP = COD_OP.Substring(0, iPos1 - 1)
                x = COD_OP.ToCharArray
                While x(0) = "0"
                    x = COD_OP.Remove(0, 1)
                    COD_OP = New String(x)
                End While
            Else
            End If

        End If

        ' The lookup key joins the order code and the line code, such as "42/" followed by
        ' CodLinha.
        Vidro = COD_OP.ToString & "/" & COD_CORTE.ToString
        For i As Integer = 0 To LinhasVidros.Length - 1
            If LinhasVidros(i).Vidro = Vidro Then
                ' Actual counts down from Total. With Total 3, successive calls give "1/3", "2/3"
                ' and "3/3", and then Actual resets to 3 so the numbering wraps. If no entry
                ' matches, an empty string is returned.
                Qtd = (LinhasVidros(i).Total - LinhasVidros(i).Actual + 1) & "/" & LinhasVidros(i).Total
                LinhasVidros(i).Actual = LinhasVidros(i).Actual - 1
                If LinhasVidros(i).Actual = 0 Then LinhasVidros(i).Actual = LinhasVidros(i).Total
                Exit For
            End If
        Next
        Return Qtd
    End Function
End Class
