Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sinistrosRow
        Inherits Global.System.Data.DataRow
        
        Private tablesinistros As sinistrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_tipooficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_tipooficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_tipooficina' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_tipooficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_clioficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_clioficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_clioficina' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_clioficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtcadastro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.dtcadastroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtcadastro' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.dtcadastroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtaviso() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.dtavisoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtaviso' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.dtavisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtsinistro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.dtsinistroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtsinistro' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.dtsinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property hrsinistro() As System.TimeSpan
            Get
                Try 
                    Return CType(CType(Me(Me.tablesinistros.hrsinistroColumn),System.TimeSpan),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'hrsinistro' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.hrsinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nbo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.nboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nbo' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.nboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property localbo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.localboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localbo' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.localboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property naviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.navisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'naviso' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.navisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nvistoria() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.nvistoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nvistoria' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.nvistoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property localsinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.localsinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'localsinistro' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.localsinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property danos() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.danosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'danos' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.danosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obs' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vltotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vltotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vltotal' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vltotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vlcoberto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vlcobertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlcoberto' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vlcobertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vlfranquia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vlfranquiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlfranquia' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vlfranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vlindenizado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vlindenizadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlindenizado' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vlindenizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vlparticular() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vlparticularColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlparticular' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vlparticularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vlterceiros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.vlterceirosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlterceiros' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.vlterceirosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricaoseguro' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.descricaoseguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtiniciovig' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtfinalvig' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'napolice' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ramo_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.ramo_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ramo_descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.ramo_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property seguradora_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.seguradora_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'seguradora_descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.seguradora_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property produtor_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.produtor_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'produtor_descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.produtor_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property natureza_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.natureza_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'natureza_descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.natureza_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property status_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.status_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'status_descricao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.status_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property informacondutor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.informacondutorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'informacondutor' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.informacondutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property informaoficina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.informaoficinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'informaoficina' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.informaoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cliente_nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cliente_nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cliente_nome' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cliente_nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'chaveproposta' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.chavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cliente_codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cliente_codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cliente_codcli' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cliente_codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cod_grupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.cod_grupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_grupo' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.cod_grupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property advogado() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.advogadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'advogado' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.advogadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property reclamante() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.reclamanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'reclamante' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.reclamanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property valoracao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistros.valoracaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valoracao' na tabela 'sinistros' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistros.valoracaoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
