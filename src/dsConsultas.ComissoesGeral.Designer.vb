Option Strict Off
Option Explicit On

Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComissoesGeralDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComissoesGeralRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtrecebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtrecebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlrecebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrecebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtd_parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_parcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtd_comissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_comissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comissaotrabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaotrab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property premioliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremioliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcelacalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelacalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipolancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipolanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorcomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorcomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_seguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produtor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_ramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_ramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlrecebeliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrecebeliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rateioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrateio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlaberto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlaberto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlaberto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlaberto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlrecebido1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrecebido1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlrecebido2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrecebido2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcelamento_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelamento_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcelamento_comissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelamento_comissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_intermedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_intermedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property faturaseguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaturaseguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datafaturaseguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatafaturaseguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtmovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmovimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComissoesGeralRow
            Get
                Return CType(Me.Rows(index),ComissoesGeralRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComissoesGeralRowChanging As ComissoesGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComissoesGeralRowChanged As ComissoesGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComissoesGeralRowDeleting As ComissoesGeralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComissoesGeralRowDeleted As ComissoesGeralRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddComissoesGeralRow(ByVal row As ComissoesGeralRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddComissoesGeralRow(ByVal dtprevista As System.DateTime, ByVal vlprevisto As Decimal, ByVal dtrecebe As System.DateTime, ByVal vlrecebe As Decimal, ByVal nparcela As Integer, ByVal cod_status As Integer, ByVal qtd_parcelas As Integer, ByVal qtd_comissao As Integer, ByVal comissaotrab As Decimal, ByVal premioliquido As Decimal, ByVal parcelacalculo As Decimal, ByVal cod_tipolanca As Integer, ByVal valorcomissao As Decimal, ByVal obs As String, ByVal nome As String, ByVal chaveproposta As Integer, ByVal descricaoseguro As String, ByVal cod_seguradora As Integer, ByVal cod_produtor As Integer, ByVal napolice As String, ByVal nproposta As String, ByVal nendosso As String, ByVal cod_ramo As Integer, ByVal cod_grupo As Integer, ByVal dtemissao As System.DateTime, ByVal dtiniciovig As System.DateTime, ByVal dtfinalvig As System.DateTime, ByVal vlrecebeliquido As Decimal, ByVal rateio As Decimal, ByVal vlaberto1 As Decimal, ByVal vlaberto2 As Decimal, ByVal vlrecebido1 As Decimal, ByVal vlrecebido2 As Decimal, ByVal cod_tipoproposta As Integer, ByVal parcelamento_cliente As String, ByVal parcelamento_comissao As String, ByVal cpf As String, ByVal cnpj As String, ByVal cod_intermedio As Integer, ByVal faturaseguradora As String, ByVal datafaturaseguradora As System.DateTime, ByVal dtmovimento As System.DateTime) As ComissoesGeralRow
            Dim rowComissoesGeralRow As ComissoesGeralRow = CType(Me.NewRow,ComissoesGeralRow)
            Dim columnValuesArray() As Object = New Object() {dtprevista, vlprevisto, dtrecebe, vlrecebe, nparcela, cod_status, qtd_parcelas, qtd_comissao, comissaotrab, premioliquido, parcelacalculo, cod_tipolanca, valorcomissao, obs, nome, chaveproposta, descricaoseguro, cod_seguradora, cod_produtor, napolice, nproposta, nendosso, cod_ramo, cod_grupo, dtemissao, dtiniciovig, dtfinalvig, vlrecebeliquido, rateio, vlaberto1, vlaberto2, vlrecebido1, vlrecebido2, cod_tipoproposta, parcelamento_cliente, parcelamento_comissao, cpf, cnpj, cod_intermedio, faturaseguradora, datafaturaseguradora, dtmovimento}
            rowComissoesGeralRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComissoesGeralRow)
            Return rowComissoesGeralRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComissoesGeralDataTable = CType(MyBase.Clone,ComissoesGeralDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComissoesGeralDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columndtprevista = MyBase.Columns("dtprevista")
            Me.columnvlprevisto = MyBase.Columns("vlprevisto")
            Me.columndtrecebe = MyBase.Columns("dtrecebe")
            Me.columnvlrecebe = MyBase.Columns("vlrecebe")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columnqtd_parcelas = MyBase.Columns("qtd_parcelas")
            Me.columnqtd_comissao = MyBase.Columns("qtd_comissao")
            Me.columncomissaotrab = MyBase.Columns("comissaotrab")
            Me.columnpremioliquido = MyBase.Columns("premioliquido")
            Me.columnparcelacalculo = MyBase.Columns("parcelacalculo")
            Me.columncod_tipolanca = MyBase.Columns("cod_tipolanca")
            Me.columnvalorcomissao = MyBase.Columns("valorcomissao")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnnome = MyBase.Columns("nome")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columncod_seguradora = MyBase.Columns("cod_seguradora")
            Me.columncod_produtor = MyBase.Columns("cod_produtor")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columncod_ramo = MyBase.Columns("cod_ramo")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnvlrecebeliquido = MyBase.Columns("vlrecebeliquido")
            Me.columnrateio = MyBase.Columns("rateio")
            Me.columnvlaberto1 = MyBase.Columns("vlaberto1")
            Me.columnvlaberto2 = MyBase.Columns("vlaberto2")
            Me.columnvlrecebido1 = MyBase.Columns("vlrecebido1")
            Me.columnvlrecebido2 = MyBase.Columns("vlrecebido2")
            Me.columncod_tipoproposta = MyBase.Columns("cod_tipoproposta")
            Me.columnparcelamento_cliente = MyBase.Columns("parcelamento_cliente")
            Me.columnparcelamento_comissao = MyBase.Columns("parcelamento_comissao")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncod_intermedio = MyBase.Columns("cod_intermedio")
            Me.columnfaturaseguradora = MyBase.Columns("faturaseguradora")
            Me.columndatafaturaseguradora = MyBase.Columns("datafaturaseguradora")
            Me.columndtmovimento = MyBase.Columns("dtmovimento")
        End Sub
        
    End Class
    
End Class
