Partial Public Class BrirobexDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of PRODUTOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFornecedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ref_FornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_Forn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeliculaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPelicula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Espessura2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspessura2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CamaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pelicula2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPelicula2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Espessura3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspessura3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MdCalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMdCalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Existen_DisponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExisten_Dispon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor_VDuploColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_VDuplo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Existen_EncomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExisten_Encom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Existen_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExisten_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpPecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpPeca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valor_VTriploColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_VTriplo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PRODUTOSRow
            Get
                Return CType(Me.Rows(index),PRODUTOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPRODUTOSRow(ByVal row As PRODUTOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPRODUTOSRow( _
                    ByVal Descricao As String,  _
                    ByVal parentCATEGORIASRowByFK__PRODUTOS__Catego__7167D3BD As CATEGORIASRow,  _
                    ByVal Tipo_Prod_1 As Boolean,  _
                    ByVal Tipo_Prod_2 As Boolean,  _
                    ByVal Tipo_Prod_3 As Boolean,  _
                    ByVal Tipo_Prod_4 As Boolean,  _
                    ByVal Tipo_Prod_5 As Boolean,  _
                    ByVal Tipo_Prod_6 As Boolean,  _
                    ByVal Peso As Double,  _
                    ByVal parentCORESRowByFK__PRODUTOS__Cor__73501C2F As CORESRow,  _
                    ByVal Espessura As Double,  _
                    ByVal Recorte_X1 As Double,  _
                    ByVal Recorte_Y1 As Double,  _
                    ByVal Recorte_X2 As Double,  _
                    ByVal Recorte_Y2 As Double,  _
                    ByVal Distancia_Min As Double,  _
                    ByVal Molatura As Double,  _
                    ByVal Transv_X As Double,  _
                    ByVal Transv_Y As Double,  _
                    ByVal Desperdicio_X As Double,  _
                    ByVal Desperdicio_Y As Double,  _
                    ByVal Rec_Aut_Form As Double,  _
                    ByVal Ang_Rec_Aut As Integer,  _
                    ByVal Existencias As Integer,  _
                    ByVal parentARMAZENSRowByFK__PRODUTOS__Armaze__74444068 As ARMAZENSRow,  _
                    ByVal parentCAVALETESRowByFK__PRODUTOS__Cavale__753864A1 As CAVALETESRow,  _
                    ByVal Med_X As Double,  _
                    ByVal Med_Y As Double,  _
                    ByVal Transv_XY As String,  _
                    ByVal Desperdicio As Boolean,  _
                    ByVal Notas As String,  _
                    ByVal parentUMEDIDARowByFK__PRODUTOS__UM_Com__762C88DA As UMEDIDARow,  _
                    ByVal parentUMEDIDARowByFK__PRODUTOS__UM_Ven__7720AD13 As UMEDIDARow,  _
                    ByVal parentTIPOS_IVARowByFK__PRODUTOS__IVA__7814D14C As TIPOS_IVARow,  _
                    ByVal parentFORNECEDORESRowByFK__PRODUTOS__Fornec__7908F585 As FORNECEDORESRow,  _
                    ByVal Ref_Forn As String,  _
                    ByVal Pelicula As Double,  _
                    ByVal Espessura2 As Double,  _
                    ByVal Camara As Double,  _
                    ByVal Pelicula2 As Double,  _
                    ByVal Espessura3 As Double,  _
                    ByVal parentMODO_CALCULORowByFK_PRODUTOS_MODO_CALCULO As MODO_CALCULORow,  _
                    ByVal Modificado As String,  _
                    ByVal CBarras As String,  _
                    ByVal Existen_Dispon As Integer,  _
                    ByVal Codigo As String,  _
                    ByVal Valor As Decimal,  _
                    ByVal Valor_VDuplo As Decimal,  _
                    ByVal Existen_Encom As Integer,  _
                    ByVal Existen_Min As Integer,  _
                    ByVal TpPeca As Boolean,  _
                    ByVal Valor_VTriplo As Decimal) As PRODUTOSRow
            Dim rowPRODUTOSRow As PRODUTOSRow = CType(Me.NewRow,PRODUTOSRow)
            Dim columnValuesArray() As Object = New Object() {Descricao, Nothing, Tipo_Prod_1, Tipo_Prod_2, Tipo_Prod_3, Tipo_Prod_4, Tipo_Prod_5, Tipo_Prod_6, Peso, Nothing, Espessura, Recorte_X1, Recorte_Y1, Recorte_X2, Recorte_Y2, Distancia_Min, Molatura, Transv_X, Transv_Y, Desperdicio_X, Desperdicio_Y, Rec_Aut_Form, Ang_Rec_Aut, Existencias, Nothing, Nothing, Med_X, Med_Y, Transv_XY, Desperdicio, Notas, Nothing, Nothing, Nothing, Nothing, Ref_Forn, Pelicula, Espessura2, Camara, Pelicula2, Espessura3, Nothing, Modificado, CBarras, Existen_Dispon, Nothing, Codigo, Valor, Valor_VDuplo, Existen_Encom, Existen_Min, TpPeca, Valor_VTriplo}
            If (Not (parentCATEGORIASRowByFK__PRODUTOS__Catego__7167D3BD) Is Nothing) Then
                columnValuesArray(1) = parentCATEGORIASRowByFK__PRODUTOS__Catego__7167D3BD(1)
            End If
            If (Not (parentCORESRowByFK__PRODUTOS__Cor__73501C2F) Is Nothing) Then
                columnValuesArray(9) = parentCORESRowByFK__PRODUTOS__Cor__73501C2F(1)
            End If
            If (Not (parentARMAZENSRowByFK__PRODUTOS__Armaze__74444068) Is Nothing) Then
                columnValuesArray(24) = parentARMAZENSRowByFK__PRODUTOS__Armaze__74444068(1)
            End If
            If (Not (parentCAVALETESRowByFK__PRODUTOS__Cavale__753864A1) Is Nothing) Then
                columnValuesArray(25) = parentCAVALETESRowByFK__PRODUTOS__Cavale__753864A1(1)
            End If
            If (Not (parentUMEDIDARowByFK__PRODUTOS__UM_Com__762C88DA) Is Nothing) Then
                columnValuesArray(31) = parentUMEDIDARowByFK__PRODUTOS__UM_Com__762C88DA(0)
            End If
            If (Not (parentUMEDIDARowByFK__PRODUTOS__UM_Ven__7720AD13) Is Nothing) Then
                columnValuesArray(32) = parentUMEDIDARowByFK__PRODUTOS__UM_Ven__7720AD13(0)
            End If
            If (Not (parentTIPOS_IVARowByFK__PRODUTOS__IVA__7814D14C) Is Nothing) Then
                columnValuesArray(33) = parentTIPOS_IVARowByFK__PRODUTOS__IVA__7814D14C(0)
            End If
            If (Not (parentFORNECEDORESRowByFK__PRODUTOS__Fornec__7908F585) Is Nothing) Then
                columnValuesArray(34) = parentFORNECEDORESRowByFK__PRODUTOS__Fornec__7908F585(0)
            End If
            If (Not (parentMODO_CALCULORowByFK_PRODUTOS_MODO_CALCULO) Is Nothing) Then
                columnValuesArray(41) = parentMODO_CALCULORowByFK_PRODUTOS_MODO_CALCULO(0)
            End If
            rowPRODUTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPRODUTOSRow)
            Return rowPRODUTOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCod_Auto(ByVal Cod_Auto As Long) As PRODUTOSRow
            Return CType(Me.Rows.Find(New Object() {Cod_Auto}),PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PRODUTOSDataTable = CType(MyBase.Clone,PRODUTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PRODUTOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDescricao = MyBase.Columns("Descricao")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnTipo_Prod_1 = MyBase.Columns("Tipo_Prod_1")
            Me.columnTipo_Prod_2 = MyBase.Columns("Tipo_Prod_2")
            Me.columnTipo_Prod_3 = MyBase.Columns("Tipo_Prod_3")
            Me.columnTipo_Prod_4 = MyBase.Columns("Tipo_Prod_4")
            Me.columnTipo_Prod_5 = MyBase.Columns("Tipo_Prod_5")
            Me.columnTipo_Prod_6 = MyBase.Columns("Tipo_Prod_6")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnCor = MyBase.Columns("Cor")
            Me.columnEspessura = MyBase.Columns("Espessura")
            Me.columnRecorte_X1 = MyBase.Columns("Recorte_X1")
            Me.columnRecorte_Y1 = MyBase.Columns("Recorte_Y1")
            Me.columnRecorte_X2 = MyBase.Columns("Recorte_X2")
            Me.columnRecorte_Y2 = MyBase.Columns("Recorte_Y2")
            Me.columnDistancia_Min = MyBase.Columns("Distancia_Min")
            Me.columnMolatura = MyBase.Columns("Molatura")
            Me.columnTransv_X = MyBase.Columns("Transv_X")
            Me.columnTransv_Y = MyBase.Columns("Transv_Y")
            Me.columnDesperdicio_X = MyBase.Columns("Desperdicio_X")
            Me.columnDesperdicio_Y = MyBase.Columns("Desperdicio_Y")
            Me.columnRec_Aut_Form = MyBase.Columns("Rec_Aut_Form")
            Me.columnAng_Rec_Aut = MyBase.Columns("Ang_Rec_Aut")
            Me.columnExistencias = MyBase.Columns("Existencias")
            Me.columnArmazem = MyBase.Columns("Armazem")
            Me.columnCavalete = MyBase.Columns("Cavalete")
            Me.columnMed_X = MyBase.Columns("Med_X")
            Me.columnMed_Y = MyBase.Columns("Med_Y")
            Me.columnTransv_XY = MyBase.Columns("Transv_XY")
            Me.columnDesperdicio = MyBase.Columns("Desperdicio")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnUM_Compra = MyBase.Columns("UM_Compra")
            Me.columnUM_Venda = MyBase.Columns("UM_Venda")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnFornecedor = MyBase.Columns("Fornecedor")
            Me.columnRef_Forn = MyBase.Columns("Ref_Forn")
            Me.columnPelicula = MyBase.Columns("Pelicula")
            Me.columnEspessura2 = MyBase.Columns("Espessura2")
            Me.columnCamara = MyBase.Columns("Camara")
            Me.columnPelicula2 = MyBase.Columns("Pelicula2")
            Me.columnEspessura3 = MyBase.Columns("Espessura3")
            Me.columnMdCalculo = MyBase.Columns("MdCalculo")
            Me.columnModificado = MyBase.Columns("Modificado")
            Me.columnCBarras = MyBase.Columns("CBarras")
            Me.columnExisten_Dispon = MyBase.Columns("Existen_Dispon")
            Me.columnCod_Auto = MyBase.Columns("Cod_Auto")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnValor = MyBase.Columns("Valor")
            Me.columnValor_VDuplo = MyBase.Columns("Valor_VDuplo")
            Me.columnExisten_Encom = MyBase.Columns("Existen_Encom")
            Me.columnExisten_Min = MyBase.Columns("Existen_Min")
            Me.columnTpPeca = MyBase.Columns("TpPeca")
            Me.columnValor_VTriplo = MyBase.Columns("Valor_VTriplo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDescricao = New Global.System.Data.DataColumn("Descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricao)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnTipo_Prod_1 = New Global.System.Data.DataColumn("Tipo_Prod_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_1)
            Me.columnTipo_Prod_2 = New Global.System.Data.DataColumn("Tipo_Prod_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_2)
            Me.columnTipo_Prod_3 = New Global.System.Data.DataColumn("Tipo_Prod_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_3)
            Me.columnTipo_Prod_4 = New Global.System.Data.DataColumn("Tipo_Prod_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_4)
            Me.columnTipo_Prod_5 = New Global.System.Data.DataColumn("Tipo_Prod_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_5)
            Me.columnTipo_Prod_6 = New Global.System.Data.DataColumn("Tipo_Prod_6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Prod_6)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnCor = New Global.System.Data.DataColumn("Cor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCor)
            Me.columnEspessura = New Global.System.Data.DataColumn("Espessura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspessura)
            Me.columnRecorte_X1 = New Global.System.Data.DataColumn("Recorte_X1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorte_X1)
            Me.columnRecorte_Y1 = New Global.System.Data.DataColumn("Recorte_Y1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorte_Y1)
            Me.columnRecorte_X2 = New Global.System.Data.DataColumn("Recorte_X2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorte_X2)
            Me.columnRecorte_Y2 = New Global.System.Data.DataColumn("Recorte_Y2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorte_Y2)
            Me.columnDistancia_Min = New Global.System.Data.DataColumn("Distancia_Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistancia_Min)
            Me.columnMolatura = New Global.System.Data.DataColumn("Molatura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMolatura)
            Me.columnTransv_X = New Global.System.Data.DataColumn("Transv_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransv_X)
            Me.columnTransv_Y = New Global.System.Data.DataColumn("Transv_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransv_Y)
            Me.columnDesperdicio_X = New Global.System.Data.DataColumn("Desperdicio_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesperdicio_X)
            Me.columnDesperdicio_Y = New Global.System.Data.DataColumn("Desperdicio_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesperdicio_Y)
            Me.columnRec_Aut_Form = New Global.System.Data.DataColumn("Rec_Aut_Form", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec_Aut_Form)
            Me.columnAng_Rec_Aut = New Global.System.Data.DataColumn("Ang_Rec_Aut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAng_Rec_Aut)
            Me.columnExistencias = New Global.System.Data.DataColumn("Existencias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistencias)
            Me.columnArmazem = New Global.System.Data.DataColumn("Armazem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArmazem)
            Me.columnCavalete = New Global.System.Data.DataColumn("Cavalete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCavalete)
            Me.columnMed_X = New Global.System.Data.DataColumn("Med_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed_X)
            Me.columnMed_Y = New Global.System.Data.DataColumn("Med_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed_Y)
            Me.columnTransv_XY = New Global.System.Data.DataColumn("Transv_XY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransv_XY)
            Me.columnDesperdicio = New Global.System.Data.DataColumn("Desperdicio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesperdicio)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnUM_Compra = New Global.System.Data.DataColumn("UM_Compra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_Compra)
            Me.columnUM_Venda = New Global.System.Data.DataColumn("UM_Venda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_Venda)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnFornecedor = New Global.System.Data.DataColumn("Fornecedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFornecedor)
            Me.columnRef_Forn = New Global.System.Data.DataColumn("Ref_Forn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Forn)
            Me.columnPelicula = New Global.System.Data.DataColumn("Pelicula", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPelicula)
            Me.columnEspessura2 = New Global.System.Data.DataColumn("Espessura2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspessura2)
            Me.columnCamara = New Global.System.Data.DataColumn("Camara", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamara)
            Me.columnPelicula2 = New Global.System.Data.DataColumn("Pelicula2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPelicula2)
            Me.columnEspessura3 = New Global.System.Data.DataColumn("Espessura3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspessura3)
            Me.columnMdCalculo = New Global.System.Data.DataColumn("MdCalculo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMdCalculo)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.columnCBarras = New Global.System.Data.DataColumn("CBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBarras)
            Me.columnExisten_Dispon = New Global.System.Data.DataColumn("Existen_Dispon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExisten_Dispon)
            Me.columnCod_Auto = New Global.System.Data.DataColumn("Cod_Auto", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Auto)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.columnValor_VDuplo = New Global.System.Data.DataColumn("Valor_VDuplo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_VDuplo)
            Me.columnExisten_Encom = New Global.System.Data.DataColumn("Existen_Encom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExisten_Encom)
            Me.columnExisten_Min = New Global.System.Data.DataColumn("Existen_Min", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExisten_Min)
            Me.columnTpPeca = New Global.System.Data.DataColumn("TpPeca", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpPeca)
            Me.columnValor_VTriplo = New Global.System.Data.DataColumn("Valor_VTriplo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_VTriplo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnCod_Auto}, true))
            Me.columnDescricao.MaxLength = 50
            Me.columnCategoria.MaxLength = 50
            Me.columnTipo_Prod_1.DefaultValue = CType(false,Boolean)
            Me.columnTipo_Prod_2.DefaultValue = CType(false,Boolean)
            Me.columnTipo_Prod_3.DefaultValue = CType(false,Boolean)
            Me.columnTipo_Prod_4.DefaultValue = CType(false,Boolean)
            Me.columnTipo_Prod_5.DefaultValue = CType(false,Boolean)
            Me.columnTipo_Prod_6.DefaultValue = CType(false,Boolean)
            Me.columnPeso.DefaultValue = CType(0,Double)
            Me.columnCor.MaxLength = 12
            Me.columnEspessura.DefaultValue = CType(0,Double)
            Me.columnRecorte_X1.DefaultValue = CType(0,Double)
            Me.columnRecorte_Y1.DefaultValue = CType(0,Double)
            Me.columnRecorte_X2.DefaultValue = CType(0,Double)
            Me.columnRecorte_Y2.DefaultValue = CType(0,Double)
            Me.columnDistancia_Min.DefaultValue = CType(0,Double)
            Me.columnMolatura.DefaultValue = CType(0,Double)
            Me.columnTransv_X.DefaultValue = CType(0,Double)
            Me.columnTransv_Y.DefaultValue = CType(0,Double)
            Me.columnDesperdicio_X.DefaultValue = CType(0,Double)
            Me.columnDesperdicio_Y.DefaultValue = CType(0,Double)
            Me.columnRec_Aut_Form.DefaultValue = CType(0,Double)
            Me.columnAng_Rec_Aut.DefaultValue = CType(0,Integer)
            Me.columnExistencias.DefaultValue = CType(0,Integer)
            Me.columnArmazem.MaxLength = 50
            Me.columnCavalete.MaxLength = 50
            Me.columnMed_X.DefaultValue = CType(0,Double)
            Me.columnMed_Y.DefaultValue = CType(0,Double)
            Me.columnTransv_XY.MaxLength = 2
            Me.columnDesperdicio.DefaultValue = CType(false,Boolean)
            Me.columnNotas.MaxLength = 250
            Me.columnIVA.MaxLength = 3
            Me.columnRef_Forn.MaxLength = 20
            Me.columnPelicula.DefaultValue = CType(0,Double)
            Me.columnEspessura2.DefaultValue = CType(0,Double)
            Me.columnCamara.DefaultValue = CType(0,Double)
            Me.columnPelicula2.DefaultValue = CType(0,Double)
            Me.columnEspessura3.DefaultValue = CType(0,Double)
            Me.columnModificado.MaxLength = 50
            Me.columnCBarras.MaxLength = 50
            Me.columnExisten_Dispon.DefaultValue = CType(0,Integer)
            Me.columnCod_Auto.AutoIncrement = true
            Me.columnCod_Auto.AllowDBNull = false
            Me.columnCod_Auto.ReadOnly = true
            Me.columnCod_Auto.Unique = true
            Me.columnCodigo.MaxLength = 30
            Me.columnValor.DefaultValue = CType(0,Decimal)
            Me.columnValor_VDuplo.DefaultValue = CType(0,Decimal)
            Me.columnExisten_Encom.DefaultValue = CType(0,Integer)
            Me.columnExisten_Min.DefaultValue = CType(0,Integer)
            Me.columnTpPeca.DefaultValue = CType(false,Boolean)
            Me.columnValor_VTriplo.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPRODUTOSRow() As PRODUTOSRow
            Return CType(Me.NewRow,PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PRODUTOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PRODUTOSRow)
        End Function
        
    End Class
    
End Class
