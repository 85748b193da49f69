' Loads the tables of a chosen SegFlex Access database into the shared DataSet ds so they can be
' migrated into the SQL Server database. On load the form checks the Access connection and that
' the SQL Server clients table is empty. It then registers every source table name twice: once as
' a table in ds through criar_tabela, and once as a row in DsManutencao.migrar. That list later
' drives both carregar_ds_segflex and limpar_ds_segflex in the same order. After a file named
' sfdb.mdb is picked, confirmed and fully loaded, the migrate link is enabled and the corretora
' name from parametros is shown.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Class frmMigrarSegFlex
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' If either check fails the form is disposed before any table is registered, so none of the
    ''' lists below exist for it.
    ''' </summary>
    Private Sub frmMigrarSegFlex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not conexao_mdb_disponivel(cnMDB) Then Me.Dispose() : Exit Sub
        If verifica_banco_vazio() = False Then
            Me.Dispose()
            Exit Sub
        End If
        lblEscolhido.Text = ""
        lblCorretora.Text = ""
        ' Emptying the list first means migrar holds exactly the names added by the calls below.
        DsManutencao.migrar.Rows.Clear()
        ' The order of these calls is the order of the rows in migrar, and carregar_ds_segflex
        ' loads tables from the first row to the last. A table's place here is therefore the place
        ' it is loaded in, and each name must be one that criar_tabela and carrega_tabela_unica
        ' recognise.
        criar_tabelas_registros("apoiostatuscliente")
        criar_tabelas_registros("apoiotipodocumento")
        criar_tabelas_registros("produtores")
        criar_tabelas_registros("apoioprofissao")
        criar_tabelas_registros("apoioatividade")
        criar_tabelas_registros("clientes")
        criar_tabelas_registros("apoioendereco")
        criar_tabelas_registros("apoiofone")
        criar_tabelas_registros("apoiointernet")
        criar_tabelas_registros("apoiobanco")
        criar_tabelas_registros("apoiobandeiracartao")
        criar_tabelas_registros("enderecoscliente")
        criar_tabelas_registros("fonescliente")
        criar_tabelas_registros("internetcliente")
        criar_tabelas_registros("contascliente")
        criar_tabelas_registros("cartoescliente")
        criar_tabelas_registros("apoiorelacao")
        criar_tabelas_registros("ramos")
        criar_tabelas_registros("seguradoras")
        criar_tabelas_registros("seg_pasta")
        criar_tabelas_registros("coberturas")
        criar_tabelas_registros("clausulas")
        criar_tabelas_registros("apoiotipoendosso")
        criar_tabelas_registros("gruposproposta")
        criar_tabelas_registros("seg_proposta")
        criar_tabelas_registros("apoiogrupoacessorio")
        criar_tabelas_registros("acessorios")
        criar_tabelas_registros("perfil_pergunta")
        criar_tabelas_registros("perfil_resposta")
        criar_tabelas_registros("perfil_quest")
        criar_tabelas_registros("perfil_questpergunta")
        criar_tabelas_registros("usoveiculo")
        criar_tabelas_registros("seg_itensauto")
        criar_tabelas_registros("seg_itensacessorio")
        criar_tabelas_registros("seg_itensperfil")
        criar_tabelas_registros("seg_itensre")
        criar_tabelas_registros("seg_itenspessoas")
        criar_tabelas_registros("seg_beneficiarios")
        criar_tabelas_registros("seg_dependentes")
        criar_tabelas_registros("seg_movimento")
        criar_tabelas_registros("seg_itenscobertura")
        criar_tabelas_registros("seg_itensclausula")
        criar_tabelas_registros("apoiostatussinistro")
        criar_tabelas_registros("sinistro_natureza")
        criar_tabelas_registros("sinistro_processo")
        criar_tabelas_registros("sinistro_terceiros")
        criar_tabelas_registros("sinistro_historico")
        criar_tabelas_registros("sinistro_prejuizo")
        criar_tabelas_registros("digital_doc")
        criar_tabelas_registros("digital")
        criar_tabelas_registros("digital_extensao")
        criar_tabelas_registros("apoiocamposcliente")
        criar_tabelas_registros("apoiocampossegurocapa")
        criar_tabelas_registros("apoiocamposseguroitem")
        criar_tabelas_registros("camposcliente")
        criar_tabelas_registros("campossegurocapa")
        criar_tabelas_registros("camposseguroitem")
        criar_tabelas_registros("parametros")
        criar_tabelas_registros("tel_cab")
        criar_tabelas_registros("tel_det")
        criar_tabelas_registros("enderecosseguradora")
        criar_tabelas_registros("fonesseguradora")
        criar_tabelas_registros("internetseguradora")
        criar_tabelas_registros("seguradoras_agenda")
        criar_tabelas_registros("nfe_codigoservico")
        criar_tabelas_registros("nfe_parametros")
        criar_tabelas_registros("nfe_prestadores")
        criar_tabelas_registros("nfe_tomadores")
        criar_tabelas_registros("nfe_rps")
        criar_tabelas_registros("usuarios")
        criar_tabelas_registros("apoioatendimento")
        criar_tabelas_registros("pen_tipo")
        criar_tabelas_registros("atendimentocliente")
        criar_tabelas_registros("pen_pedido")
        criar_tabelas_registros("pen_historico")
        criar_tabelas_registros("agenda")
        criar_tabelas_registros("agenda_permissao")
        criar_tabelas_registros("oficinas")
        criar_tabelas_registros("relacaocliente")
        criar_tabelas_registros("seg_itenscondutor")
        criar_tabelas_registros("enderecosavulso")
        criar_tabelas_registros("apoionaorenova")

        ' Migration stays disabled until carregar_ds_segflex returns True in one of the two
        ' file-selection handlers.
        navMigrar.Enabled = False

        ' The three mapping tables get the same pair of Integer columns, cod_velho and cod_novo,
        ' added once here during load.
        tbSubTipo1.Columns.Add("cod_velho", GetType(Integer))
        tbSubTipo1.Columns.Add("cod_novo", GetType(Integer))

        tbSubTipo4.Columns.Add("cod_velho", GetType(Integer))
        tbSubTipo4.Columns.Add("cod_novo", GetType(Integer))

        tbCodigosOficinas.Columns.Add("cod_velho", GetType(Integer))
        tbCodigosOficinas.Columns.Add("cod_novo", GetType(Integer))
    End Sub


    'função para criar as tabelas do Programa para Importação dados da outra base
    Public Function criar_tabelas_registros(ByVal wc_nometabela As String) As Boolean
        'criar tabela em memoria com as tabelas para migração
        criar_tabela(wc_nometabela, ds)
        ''inserir itens na tabela auxiliar para marcar se os mesmos foram migrados.

        DsManutencao.migrar.Rows.Add()


        ' The row just added is always the last one, so Count - 1 addresses it. Only "tabela" is
        ' set here; "qtd" and "migrado" are filled in later by carregar_ds_segflex.
        With DsManutencao.migrar.Rows(DsManutencao.migrar.Rows.Count - 1)
            .Item("tabela") = wc_nometabela
        End With

        ' The result is always True, and the calls in Load ignore it.
        Return True

    End Function

    ''' <summary>
    ''' Full load path: pick the file, check its name, confirm, run eliminar_erros_segflex, then
    ''' load every listed table.
    ''' </summary>
    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked
        ''dialog para selecionar arquivo do Sistema SegFlex
        Me.OpenFileDialog1.InitialDirectory = "c:"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.FileName = ""
        ' The filter only limits which files the dialog shows, so the chosen name is still checked
        ' below.
        Me.OpenFileDialog1.Filter = "SegFlex|sfdb.mdb"


        Me.OpenFileDialog1.ShowDialog()
        ' FileName was reset to "" above, so an empty value here means the dialog was cancelled.
        If Me.OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If
        ''verifica arquivo.
        Dim wc_arquivo As String = FileNameWithoutPath(Me.OpenFileDialog1.FileName)
        ' The name is lower-cased and trimmed before comparing, so "SFDB.MDB" is accepted as well.
        wc_arquivo = Trim(LCase(wc_arquivo))
        If wc_arquivo <> "sfdb.mdb" Then
            mensagem("Atenção!", "Arquivo selecionado inválido.")
            Exit Sub
        End If

        If confirma("Carregar", "Pode carregar Banco de Dados " & Me.OpenFileDialog1.FileName & " ?", True) = False Then
            Exit Sub
        End If
        ' The path is kept in wc_caminhosdbf and in lblEscolhido. carregar_ds_segflex builds its
        ' connection string from lblEscolhido.Text, so the label must be set before that call.
        wc_caminhosdbf = Me.OpenFileDialog1.FileName
        lblEscolhido.Text = Me.OpenFileDialog1.FileName
        ''eliminar erros do aplicativo.
        wc_errocarregaMDB = eliminar_erros_segflex()
        If wc_errocarregaMDB <> "" Then
            erro_comum("Arquivo Access deve ser verificado. " & wc_errocarregaMDB & ".")
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
            Exit Sub
        End If
        If carregar_ds_segflex() = False Then
            erro_comum(wc_errocarregaMDB)
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
        Else
            navMigrar.Enabled = True
            ' This reads row 0 of parametros, so that table needs at least one loaded row.
            lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
        End If


    End Sub

    ''' <summary>
    ''' Same flow as navBuscar_LinkClicked, except it skips eliminar_erros_segflex and goes straight
    ''' to loading.
    ''' </summary>
    Private Sub navSemVerificacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSemVerificacao.LinkClicked
        ''dialog para selecionar arquivo do Sistema SegFlex
        Me.OpenFileDialog1.InitialDirectory = "c:"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = "SegFlex|sfdb.mdb"

        Me.OpenFileDialog1.ShowDialog()
        If Me.OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If
        ''verifica arquivo.
        Dim wc_arquivo As String = FileNameWithoutPath(Me.OpenFileDialog1.FileName)
        wc_arquivo = Trim(LCase(wc_arquivo))
        If wc_arquivo <> "sfdb.mdb" Then
            mensagem("Atenção!", "Arquivo selecionado inválido.")
            Exit Sub
        End If

        If confirma("Carregar", "Pode carregar Banco de Dados " & Me.OpenFileDialog1.FileName & " ?", True) = False Then
            Exit Sub
        End If
        wc_caminhosdbf = Me.OpenFileDialog1.FileName

        lblEscolhido.Text = Me.OpenFileDialog1.FileName

        If carregar_ds_segflex() = False Then
            erro_comum(wc_errocarregaMDB)
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
        Else
            navMigrar.Enabled = True
            lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        End If


    End Sub


    Function FileNameWithoutPath(ByVal FullPath As String) As String
        ' Keeps only the file name, for example "C:\dados\sfdb.mdb" becomes "sfdb.mdb".
        Return (System.IO.Path.GetFileName(FullPath).ToString())
    End Function

    ''' <summary>
    ''' Returns True only when the client count was read successfully and is zero.
    ''' </summary>
    Function verifica_banco_vazio() As Boolean
        Dim bl_ret As Boolean = True
        Dim xOK As Boolean = True
        Dim qtd As Integer = 0
        Try
            exibir_aguardando()
            ' Query errors come back as -1 from frmMigrarSegFlex_qtdclientes itself, so xOK
            ' becomes False only for exceptions raised outside that function's own Try.
            qtd = frmMigrarSegFlex_qtdclientes()
        Catch ex As Exception
            xOK = False
        Finally
            ' Finally closes the waiting indicator whether or not an exception was thrown.
            fechar_aguardando()
        End Try

        If xOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If qtd = -1 Then
            mensagem("Atenção!", "Erro ao carregar arquivos.")
            Return False
        End If

        ' Any existing client blocks the migration, for example a count of 1 returns False.
        If qtd > 0 Then
            mensagem("Atenção!", "Existem clientes cadastrados. Migração não pode ser feita.")
            Return False
        End If


        Return True

    End Function

    ''' <summary>
    ''' Counts the non-null codcli values in clients and returns -1 on any error. The connection is
    ''' closed in Finally in both cases.
    ''' </summary>
    Function frmMigrarSegFlex_qtdclientes() As Integer
        Dim qtd As Integer = 0 ''retorno com a quantidade
        Dim cmBusca As New SqlClient.SqlCommand
        cmBusca.Connection = cn
        cmBusca.CommandText = "select count(codcli) as total from clientes"
        Try
            abrir_cnSQL(cn)
            ' ExecuteScalar returns an Object, which is converted implicitly to the Integer count.
            qtd = cmBusca.ExecuteScalar

        Catch ex As Exception
            qtd = -1
        Finally
            fechar_cn(cn)
        End Try

        Return qtd

    End Function

    'função para carregar dados da outra base no meu dataset
    Public Function carregar_ds_segflex() As Boolean

        ''criando as conexões com os arquivos
        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<senha>;Data Source=" & lblEscolhido.Text
        ' The waiting indicator is opened here and closed just before the final Return True.
        exibir_aguardando()
        ''para cada tabela indicada no datatable auxiliar ele carrega segundo a condição caso exista
        Dim wn_row As Integer
        ' migrar holds one row per table registered in Load, so this walks them in registration
        ' order.
        Dim wn_fim As Integer = DsManutencao.migrar.Rows.Count - 1
        For wn_row = 0 To wn_fim
            Dim tb_row As DataRow = DsManutencao.migrar.Rows(wn_row)  'para cada tabela dentro do meu datatable auxiliar

            ' The first table that fails to load stops the loop and makes the whole load return
            ' False.
            If carrega_tabela_unica(tb_row.Item("tabela")) = False Then
                Return False
            End If
            ' qtd records how many rows were loaded for that table, and migrado is reset to 0 for
            ' it.
            tb_row.Item("qtd") = ds.Tables(tb_row.Item("tabela")).Rows.Count
            tb_row.Item("migrado") = 0

            tb_row = Nothing
        Next

        ''verificando se produtor é corretora

        Dim wn_rows As Integer
        ' Looks for the producer flagged as the brokerage itself.
        Dim wn_fim3 As Integer = ds.Tables("produtores").Rows.Count - 1
        For wn_rows = 0 To wn_fim3
            Dim tb_row2 As DataRow = ds.Tables("produtores").Rows(wn_rows)  'para cada produtor carregado

            ' Only the first producer with corretora = 1 is taken. If none is flagged,
            ' wn_produtorcorretora keeps whatever value it already had.
            If tb_row2.Item("corretora") = 1 Then
                wn_produtorcorretora = tb_row2.Item("codprod")
                Exit For
            End If

            tb_row2 = Nothing
        Next


        fechar_aguardando()
        Return True

    End Function

    'função para limpar dados 
    Public Function limpar_ds_segflex() As Boolean

        ' Uses the same list as carregar_ds_segflex, so it clears exactly the tables that were
        ' loaded.
        exibir_aguardando()
        ''para cada tabela indicada no datatable auxiliar ele limpa os dados carregados
        Dim wn_row As Integer
        Dim wn_fim As Integer = DsManutencao.migrar.Rows.Count - 1
        For wn_row = 0 To wn_fim
            Dim tb_row As DataRow = DsManutencao.migrar.Rows(wn_row)  'para cada tabela dentro do meu datatable auxiliar
            ' Clear removes the rows but keeps each table's columns, so a later
            ' carregar_ds_segflex can fill the same tables again.
            ds.Tables(tb_row.Item("tabela")).Clear()
            tb_row = Nothing
        Next
        fechar_aguardando()
        Return True

    End Function


End Class
