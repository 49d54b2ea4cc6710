' Declares the state of a Windows Forms form and the disposal its designer needs. A data set is
' paired with one table adapter, one binding source and one DataGridView for each of the
' Optimizacoes, SheetInfo, Piece, Waste, Cut and LOTES_LN tables. Toolbar buttons, a PictureBox,
' labels, a timer, a rotating label and a grid with check-box columns make up the rest of the
' controls. Because the fields are declared WithEvents, handlers with Handles clauses in the class
' can bind to them. The Private and Dim fields under Declarations hold state shared by every
' method of the class: sheet arrays, rectangle coordinates, counters, colors and Boolean flags.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Threading
Imports System.Resources
Imports WindowsControlLibrary1
Imports FensaRia.FensaRia
Imports Microsoft.Reporting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmOptiview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws,
        ' so the base form still releases its window handle.
        Try
            ' Managed components are released only when disposing is True, which is the path from
            ' an explicit Dispose call rather than finalization. components stays Nothing when no
            ' designer component needed a container, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same flag goes to the base Form so it follows the same managed/unmanaged split.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A single data set instance backs all the table adapters and binding sources declared after
    ''' it.
    ''' </summary>
    Friend WithEvents BrirobexDataset As Optiview.BrirobexDataset
    Friend WithEvents OptimizacoesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each table adapter type comes from the BrirobexDatasetTableAdapters namespace that belongs
    ''' to this data set. By name, each one pairs with the binding source and grid of the same
    ''' table.
    ''' </summary>
    Friend WithEvents OptimizacoesTableAdapter As Optiview.BrirobexDatasetTableAdapters.OptimizacoesTableAdapter
    ''' <summary>
    ''' A TableAdapterManager groups table adapters so that changes to several related tables can be
    ''' saved with one call.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Optiview.BrirobexDatasetTableAdapters.TableAdapterManager
    Friend WithEvents SheetInfoTableAdapter As Optiview.BrirobexDatasetTableAdapters.SheetInfoTableAdapter
    Friend WithEvents OptimizacoesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SheetInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PieceTableAdapter As Optiview.BrirobexDatasetTableAdapters.PieceTableAdapter
    Friend WithEvents SheetInfoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PieceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WasteTableAdapter As Optiview.BrirobexDatasetTableAdapters.WasteTableAdapter
    Friend WithEvents PieceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents WasteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CutTableAdapter As Optiview.BrirobexDatasetTableAdapters.CutTableAdapter
    Friend WithEvents WasteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CutDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' ToolStripButton is not a Control, so these buttons appear only once they are added to a
    ''' ToolStrip's Items collection.
    ''' </summary>
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbWaste As System.Windows.Forms.ListBox
    Friend WithEvents txtCnc As System.Windows.Forms.Label
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridFormaLinha As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The column fields carry a prefix (SheetInfo_, Piece_, Waste_, Cut_, Lotes_LN_) that groups
    ''' them by the table name they share. When a column is renamed in the data set, the columns
    ''' with that prefix need matching changes.
    ''' </summary>
    Friend WithEvents SheetInfo_ID_Sheet_Info As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_ID_Lote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_lngSheetIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_length As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_width As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_dblCoveredSurface As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_intNoCuttings As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_intNoPieces As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_intNoWastes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_cnc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_EsbX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SheetInfo_EsbY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_ID_Piece As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_Id_SheetInfo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_Num As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' TopX/TopY and BottomX/BottomY appear together for Piece, Waste and Cut. Each set gives two
    ''' corner coordinates per row.
    ''' </summary>
    Friend WithEvents Piece_TopX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_TopY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_BottomX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_BottomY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_DemandIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Piece_ExternalIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_Id_Waste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_TopX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_TopY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_BottomX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_BottomY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waste_Id_Sheet_Info As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_ID_Cut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_ID_Lote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_Sheet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_TopX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_TopY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_BottomX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_BottomY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_Thickness As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cut_Id_Sheet_Info As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTES_LNTableAdapter As Optiview.BrirobexDatasetTableAdapters.LOTES_LNTableAdapter
    Friend WithEvents LOTES_LNBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOTES_LNDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_Cod_OP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_Cod_Linha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_Med_X As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_Med_Y As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_QuantVD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lotes_LN_CodForma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Optimizacoes_N_Chapas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnTerminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblchapa As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLenxWid As System.Windows.Forms.Label
    Friend WithEvents tbUtilizedSurface As System.Windows.Forms.Label
    Friend WithEvents lblProduto As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents IdAutoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdLoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChapaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PecaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CncTXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CncTYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CncBXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CncBYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RotatingLabel1 As WindowsControlLibrary1.RotatingLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblLote As System.Windows.Forms.Label
    ''' <summary>
    ''' This grid mixes two text columns with two check-box columns from the third-party grid
    ''' library, so its cell values are not all strings.
    ''' </summary>
    Friend WithEvents DGridRetalhos As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Largura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Altura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Retalho As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
    Friend WithEvents SChapa As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn

#Region "Declarations"

    ''' <summary>
    ''' A Dim at class level is Private, the same as the explicit Private fields next to it.
    ''' </summary>
    Dim CodeLoteV As String
    ''' <summary>
    ''' SheetInfo_Array and infoSheet are declared without bounds. They stay Nothing until ReDim or
    ''' an assignment, and indexing them before that throws NullReferenceException.
    ''' </summary>
    Private SheetInfo_Array() As FensaRia.SheetInfo
    ''' <summary>
    ''' Short holds -32768 to 32767. With integer overflow checks on, which is the VB default,
    ''' incrementing past 32767 throws OverflowException.
    ''' </summary>
    Private iteration As Short
    Private rez As Short
    ''' <summary>
    ''' In VB.NET one As clause applies to every name in the list, so tx, ty, bx and by are all
    ''' Integer.
    ''' </summary>
    Dim tx, ty, bx, by As Integer
    Dim thick As Integer
    Private dem_Index As Integer ' CutitemIndex
    Private rotated As Integer
    Private dem_ID As Integer
    Private rep_ID As Integer
    Private rep_Index As Integer
    Private priority As Integer

    Private NoCuttings As Integer
    Private NoWastes As Integer
    Private NoPieces As Integer
    ''' <summary>
    ''' SizeF holds Single width and height. Converting them into the Integer Rec fields with CInt
    ''' rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim text_size As SizeF
    ''' <summary>
    ''' i and j live at class scope. Two methods that loop on them, where one calls the other inside
    ''' its loop, would overwrite each other's counter.
    ''' </summary>
    Private i As Integer

    Private infoSheet() As FensaRia.SheetInfo ' In case of NMB sheet
    Private NoSheets As Integer ' In case of NMB sheet
    Private NoUsedSheets As Integer ' In case of NMB sheet

    ''' <summary>
    ''' bmp is Public, so other classes can read or replace it. Image implements IDisposable, so a
    ''' replaced bitmap keeps its GDI memory until it is disposed.
    ''' </summary>
    Public bmp As Image

    Private NossoCnc As String

    ''' <summary>
    ''' These Integer fields start at 0. A rectangle built from them before assignment has zero
    ''' width and height.
    ''' </summary>
    Dim RecX As Integer
    Dim RecY As Integer
    Dim RecWidth As Integer
    Dim RecHeight As Integer
    Dim temp As Integer
    Private text_size2 As SizeF

    Dim val_Cod_Linha As String
    Dim val_C_planoPedido As String
    Dim val_C_Descricao As String
    Dim val_C_Data As String
    Dim val_n_linhas As Integer
    Dim Limpa_Moldes As Integer

    Dim NoCuttings_Valores As Integer
    Dim NoCuttings_CNC As Integer
    Dim Num_Cortes As Integer

    ''' <summary>
    ''' This counter starts at 0 for each form instance and is not reset by anything declared here.
    ''' </summary>
    Dim Contador_File_N_Dat As Integer

    'Desenho do CNC-------------------------------------------------------------------------------------------------------------
    Dim Cor_Medidas As Color
    ''' <summary>
    ''' Until assigned, each Color field is Color.Empty, which has alpha 0 and so paints nothing
    ''' visible.
    ''' </summary>
    Dim Cor_OF As Color
    Dim Cor_Vidro_Inicio As Color
    Dim Cor_Vidro_Fim As Color
    Dim Cor_Contador As Color
    Dim Cor_Desp_Inicio As Color
    Dim Cor_Desp_Fim As Color
    'Escreve os dados referentes a cada vidro (altura, largura, ...)
    'Associado ao TabelaVidrosFont é o tamanho da letra que escreve dados (excluindo o título em cima da coluna)

    Dim Forca_Vertical As Boolean
    ''' <summary>
    ''' Boolean fields start False, so every flag here is off until a method sets it.
    ''' </summary>
    Dim Forca_Horizontal As Boolean
    Dim Maq_Esquerda As Boolean
    Dim Mostra_Medidas As Boolean
    Dim Mostra_Posicao As Boolean
    Dim Mostra_OP As Boolean
    Dim Mostra_Numeracao As Boolean
    Dim Permitir_Z_cut As Boolean
    Dim Forcar_Tamanho As Boolean
    Dim MostraQtd As Boolean
    Dim MostraFimPedido As Boolean
    ''' <summary>
    ''' Integer fields start at 0. Any ratio taken with Max_Chapa_X or Max_Chapa_Y before they are
    ''' set would divide by zero: Integer \ throws DivideByZeroException, while / returns Infinity.
    ''' </summary>
    Dim vidroID As Integer
    Dim L As Integer
    Dim W As Integer
    Dim u As Integer
    Dim rot As Integer
    Dim external_ID As Integer
    Dim Chapa_X As Integer
    Dim Chapa_Y As Integer
    Dim Max_Chapa_X As Integer
    Dim Max_Chapa_Y As Integer
    Dim j As Integer
    Dim Level As Integer
    Dim Tarja As Integer
    Dim Distancia_Minima As Integer
    Dim Total_Chapas As Integer
    Dim Chapa As Integer
    Dim TotalVidros As Integer

    ''' <summary>
    ''' String fields start as Nothing, not "". VB's = treats Nothing as equal to "", but calling a
    ''' member such as Length on Nothing throws NullReferenceException.
    ''' </summary>
    Dim CodLoteData As String
    Dim CodLote As String

    ''' <summary>
    ''' Like the other Integer counters, this one starts at 0 and keeps its value between method
    ''' calls on the same form.
    ''' </summary>
    Dim texta_num_CNC As Integer

#End Region


End Class
