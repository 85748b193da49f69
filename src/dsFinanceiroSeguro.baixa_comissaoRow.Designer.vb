Option Strict Off
Option Explicit On

Partial Public Class dsFinanceiroSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seg_formapagRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableseg_formapag.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstipodadoNull() As Boolean
            Return Me.IsNull(Me.tableseg_formapag.tipodadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettipodadoNull()
            Me(Me.tableseg_formapag.tipodadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_importacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_formapag.id_importacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_importacaoNull()
            Me(Me.tableseg_formapag.id_importacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getseg_parcelasRows() As seg_parcelasRow()
            If (Me.Table.ChildRelations("NVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF") Is Nothing) Then
                Return New seg_parcelasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NVRI_SEGPARCELAS_FORMAPAGTO_RE_NVRF")),seg_parcelasRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class com_tipoextraRow
        Inherits Global.System.Data.DataRow
        
        Private tablecom_tipoextra As com_tipoextraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_tipoextra = CType(Me.Table,com_tipoextraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablecom_tipoextra.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablecom_tipoextra.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_tipoextra.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'com_tipoextra' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_tipoextra.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecom_tipoextra.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablecom_tipoextra.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class baixa_comissaoRow
        Inherits Global.System.Data.DataRow
        
        Private tablebaixa_comissao As baixa_comissaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebaixa_comissao = CType(Me.Table,baixa_comissaoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property chkbaixa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.chkbaixaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chkbaixa' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.chkbaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_cabec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_cabecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_cabec' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_cabecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.nparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nparcela' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtprevista() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.dtprevistaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtprevista' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.dtprevistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vlprevisto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.vlprevistoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlprevisto' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.vlprevistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property automatica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.automaticaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'automatica' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.automaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtd_comissao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.qtd_comissaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd_comissao' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.qtd_comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property premioliquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.premioliquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premioliquido' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.premioliquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property parcelacalculo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.parcelacalculoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'parcelacalculo' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.parcelacalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comissaotrab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.comissaotrabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'comissaotrab' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.comissaotrabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_tipolanca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_tipolancaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipolanca' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_tipolancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property impostoretido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.impostoretidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'impostoretido' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.impostoretidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipolanca_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.tipolanca_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipolanca_descricao' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.tipolanca_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_ramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_ramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_ramo' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_ramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ramos_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.ramos_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ramos_descricao' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.ramos_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nome' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codcli() As Integer
            Get
                Return CType(Me(Me.tablebaixa_comissao.codcliColumn),Integer)
            End Get
            Set
                Me(Me.tablebaixa_comissao.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_seguradora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_seguradoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_seguradora' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nproposta' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.npropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nendosso' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property chave_proposta() As Integer
            Get
                Return CType(Me(Me.tablebaixa_comissao.chave_propostaColumn),Integer)
            End Get
            Set
                Me(Me.tablebaixa_comissao.chave_propostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.descricaoseguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_produto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_produtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produto' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_produtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipoproposta_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.tipoproposta_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipoproposta_descricao' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.tipoproposta_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_produtor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao.cod_produtorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_produtor' na tabela 'baixa_comissao' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao.cod_produtorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
