Imports DevExpress.XtraNavBar
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.Utils

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraBars


Public Class frmMigrarSegFlexPagar
    Dim ds As New DataSet
    Dim cnMDB As OleDbConnection = nova_conexao_mdb()
    Dim wc_errocarregaMDB As String
    Dim wn_produtorcorretora As Integer = 1

    ''' <summary>
    ''' These fields are filled by variavies_pagamento and read right after each call for a paid
    ''' title.
    ''' </summary>
    Dim wn_codcc As Integer
    Dim wn_codformapagto As Integer
    Dim wc_documento As String

    Private Sub frmMigrarSegFlexPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not conexao_mdb_disponivel(cnMDB) Then Me.Dispose() : Exit Sub
        ' The form closes immediately when the server is unreachable or payables already exist.
        If verifica_banco_vazio() = False Then
            Me.Dispose()
            Exit Sub
        End If

        lblEscolhido.Text = ""
        lblCorretora.Text = ""

        DsManutencao.migrar.Rows.Clear()

        ' Registration order sets both the load order and the grid order. parametros is loaded
        ' only so its first row's nome can be shown, and it is not migrated.
        criar_tabelas_registros("parametros", "")

        criar_tabelas_registros("centrocusto", "")
        criar_tabelas_registros("grupoconta", "")
        criar_tabelas_registros("conta", "")
        criar_tabelas_registros("contacorrente", "")
        criar_tabelas_registros("tipopagamento", "")

        ' The ordem value becomes the ORDER BY of the Access query for that table.
        criar_tabelas_registros("fornecedor", "codfor")
        criar_tabelas_registros("fonesfor", "codfor")
        criar_tabelas_registros("internetfor", "codfor")
        criar_tabelas_registros("contasfor", "codfor")

        criar_tabelas_registros("cabpagar", "chavecpagar")
        criar_tabelas_registros("detpagar", "chavecpagar,chavedpagar")
        criar_tabelas_registros("pagpagar", "chavedpagar,chaveppagar")

        ' Migration stays disabled until a legacy database has been loaded.
        navMigrar.Enabled = False
        navCarregarUltimo.Enabled = True
        ' Reloading the last file is offered only when a non-blank saved path exists.
        If IsDBNull(wc_caminhosdbf) Then
            navCarregarUltimo.Enabled = False
        Else
            wc_caminhosdbf = Trim(wc_caminhosdbf)
            If wc_caminhosdbf = "" Then navCarregarUltimo.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Registers a legacy table for loading and display. It adds a migrar row with the table name
    ''' and sort columns, and always returns True.
    ''' </summary>
    Function criar_tabelas_registros(wc_nometabela As String, wc_ordem As String) As Boolean
        criar_tabela(wc_nometabela, ds)
        DsManutencao.migrar.Rows.Add()
        Dim newRow As DataRow = DsManutencao.migrar.Rows(DsManutencao.migrar.Rows.Count - 1)
        newRow("tabela") = wc_nometabela
        newRow("ordem") = wc_ordem
        newRow = Nothing
        Return True
    End Function

    Private Sub navBuscar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navBuscar.LinkClicked
        OpenFileDialog1.InitialDirectory = "c:"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "SegFlex|sfdb.mdb"
        OpenFileDialog1.ShowDialog()

        ' FileName was cleared before the dialog, so an empty value means the dialog was
        ' cancelled.
        If OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        Dim wc_Arquivo As String = FileNameWithoutPath(OpenFileDialog1.FileName)
        wc_Arquivo = Trim(LCase(wc_Arquivo))

        ' The name is checked again, case-insensitively, because the filter does not stop a typed
        ' file name.
        If wc_Arquivo <> "sfdb.mdb" Then
            mensagem("Atenção!", "Arquivo selecionado inválido.")
            Exit Sub
        End If

        If confirma("Carregar", "Pode carregar Banco de Dados " & OpenFileDialog1.FileName & " ?", True) = False Then Exit Sub
        wc_caminhosdbf = OpenFileDialog1.FileName

        lblEscolhido.Text = OpenFileDialog1.FileName

        wc_errocarregaMDB = ""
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
            Exit Sub
        End If


        navMigrar.Enabled = True
        ' Assumes parametros has at least one row.
        lblCorretora.Text = ds.Tables("parametros").Rows(0)("nome")
    End Sub
    Private Sub navCarregarUltimo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCarregarUltimo.LinkClicked

        If confirma("Carregar", "Pode carregar Banco de Dados " & wc_caminhosdbf & " ?", True) = False Then Exit Sub

        lblEscolhido.Text = wc_caminhosdbf

        wc_errocarregaMDB = ""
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
            Exit Sub
        End If

        navMigrar.Enabled = True
        lblCorretora.Text = ds.Tables("parametros").Rows(0)("nome")
    End Sub
    Public Function FileNameWithoutPath(ByVal FullPath As String) As String
        Return System.IO.Path.GetFileName(FullPath).ToString
    End Function

    Public Function verifica_banco_vazio() As Boolean
        Dim sucesso As Boolean = True
        Dim conectrst As Boolean = True
        Dim qtd As Integer = 0
        Try
            exibir_aguardando()
            qtd = frmMigrarSegFlex_qtdnota()
        Catch ex As Exception
            conectrst = False
        Finally
            fechar_aguardando()
        End Try

        ' conectrst is false only when an exception escapes the Try block. Errors from the count
        ' query come back as -1 instead.
        If conectrst = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A value of -1 means the count query failed inside frmMigrarSegFlex_qtdnota.
        If qtd = -1 Then
            mensagem("Atenção!", "Erro ao carregar arquivos.")
            Return False
        End If


        ' Migration is refused once any cp_nota row exists, because it deletes and rewrites the
        ' lookup and supplier tables and inserts notes with fixed codes.
        If qtd > 0 Then
            mensagem("Atenção!", "Existem Congtas à Pagar cadastradas. Migração não pode ser feita.")
            Return False
        End If

        Return True
    End Function
    Public Function frmMigrarSegFlex_qtdnota() As Integer
        Dim qtd As Integer = 0
        Dim cmVerificaBanco As New SqlCommand
        cmVerificaBanco.Connection = cn
        cmVerificaBanco.CommandText = "select count(codigo) as total from cp_nota"
        Try
            abrir_cnSQL(cn)
            qtd = cmVerificaBanco.ExecuteScalar
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            qtd = -1
        End Try
        Return qtd
    End Function

    ''' <summary>
    ''' Loads every registered table from the Access file and stops at the first failure.
    ''' wc_errocarregaMDB then holds the error text for the caller.
    ''' </summary>
    Public Function carregar_ds_segflex() As Boolean
        ' Caminho do banco de dados ACCESS

        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Data Source=" & lblEscolhido.Text

        exibir_aguardando()
        Dim j As Integer
        For j = 0 To DsManutencao.migrar.Rows.Count - 1
            Dim newRow As DataRow = DsManutencao.migrar.Rows(j)
            If carrega_tabela_unica(newRow("tabela"), newRow("ordem")) = False Then
                fechar_aguardando()
                Return False
            End If
            ' qtd holds the loaded row count. It feeds the grid footer sum and the progress
            ' maximum.
            newRow("qtd") = ds.Tables(newRow("tabela")).Rows.Count
            newRow("migrado") = 0
            newRow = Nothing
        Next
        fechar_aguardando()

        Return True
    End Function

    Public Function limpar_ds_segflex() As Boolean
        exibir_aguardando()
        Dim j As Integer
        For j = 0 To DsManutencao.migrar.Rows.Count - 1
            Dim newRow As DataRow = DsManutencao.migrar.Rows(j)
            ds.Tables(newRow("tabela")).Clear()
            newRow = Nothing
        Next
        fechar_aguardando()

        Return True
    End Function

    ''' <summary>
    ''' Fills ds with one Access table, optionally sorted. Rows are cleared first, so a reload does
    ''' not duplicate them.
    ''' </summary>
    Public Function carrega_tabela_unica(wc_nometabela As String, wc_ordem As String) As Boolean
        Dim cmCarrega As New OleDbCommand
        cmCarrega.Connection = cnMDB

        Try
            If wc_ordem = "" Then
                cmCarrega.CommandText = "select * from " & wc_nometabela
            Else
                cmCarrega.CommandText = "select * from " & wc_nometabela & " order by " & wc_ordem
            End If

            ds.Tables(wc_nometabela).Rows.Clear()
            Dim d As New OleDbDataAdapter(cmCarrega)
            d.Fill(ds.Tables(wc_nometabela))
            Return True
        Catch ex As Exception
            ' The error text is kept for the caller to display. The function returns False instead
            ' of throwing.
            wc_errocarregaMDB = Err.Description
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Empties every loaded table and zeroes the counts, leaving the form as it was before a load.
    ''' </summary>
    Public Function limpar_todas_tabelas_access() As Boolean
        Dim j As Integer
        For j = 0 To ds.Tables.Count - 1
            ds.Tables(j).Rows.Clear()
        Next

        For j = 0 To DsManutencao.migrar.Rows.Count - 1
            Dim newRow As DataRow = DsManutencao.migrar.Rows(j)
            newRow("qtd") = 0
            newRow("migrado") = 0
            newRow = Nothing
        Next
        Return True
    End Function

    Private Sub navCancela_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCancela.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub navMigrar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navMigrar.LinkClicked

        lblEscolhido.Text = Trim(lblEscolhido.Text)

        Dim wn_qtarquivos As Integer = 0
        For j = 0 To DsManutencao.migrar.Rows.Count - 1
            Dim newRow As DataRow = DsManutencao.migrar.Rows(j)
            ' The progress maximum is the sum of all loaded rows, including tables that are not
            ' migrated row by row.
            wn_qtarquivos += newRow("qtd")
            newRow = Nothing
        Next

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = wn_qtarquivos
        ProgressBarControl1.Properties.Minimum = 0

        If confirma("Migrar", "Confirma migração do Financeiro do Banco de Dados ?", True) = False Then Exit Sub

        Dim lc_erromigra As String = ""

        exibir_aguardando()
        lc_erromigra = fazer_migracao()
        fechar_aguardando()

        If lc_erromigra = "" Then
            mensagem("Migração", "Migração do Financeiro (Contas à Pagar) do Banco de Dados do SegFlex concluída com sucesso !")
        Else
            erro_comum(lc_erromigra)
            ' On failure the loaded data is cleared and migration disabled. The form closes either
            ' way.
            limpar_todas_tabelas_access()
            navMigrar.Enabled = False
        End If
        Me.Dispose()
    End Sub


    Public Function fazer_migracao() As String
        Dim j As Integer
        Dim k As Integer

        Dim cmPadrao As New SqlCommand
        cmPadrao.Connection = cn
        Dim cmIdent As New SqlCommand
        cmIdent.Connection = cn
        Dim cmDel As New SqlCommand
        cmDel.Connection = cn
        Dim cmIdentOn_centrocusto As New SqlCommand
        cmIdentOn_centrocusto.Connection = cn
        cmIdentOn_centrocusto.Parameters.Add("pcodigo", SqlDbType.Int)
        cmIdentOn_centrocusto.Parameters.Add("pdescricao", SqlDbType.VarChar)

        Dim cmSubGrupoConta As New SqlCommand
        cmSubGrupoConta.Connection = cn
        cmSubGrupoConta.CommandText = "insert into cp_subgrupo (codigo,cod_grupo,descricao) values (@pcodigo,@pcod_grupo,@pdescricao)"
        cmSubGrupoConta.Parameters.Add("pcodigo", SqlDbType.Int)
        cmSubGrupoConta.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmSubGrupoConta.Parameters.Add("pdescricao", SqlDbType.VarChar)


        Dim cmFornecedor As New SqlCommand
        cmFornecedor.Connection = cn
        cmFornecedor.CommandText = "insert into fornecedor (codigo,razao,fantasia,contato,obs,datacadastro,codpessoa,cpf,cnpj,documento,resumo) values (@pcodigo,@prazao,@pfantasia,@pcontato,@pobs,@pdatacadastro,@pcodpessoa,@pcpf,@pcnpj,@pdocumento,@presumo)"
        cmFornecedor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmFornecedor.Parameters.Add("prazao", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pcontato", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pobs", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pdatacadastro", SqlDbType.Date)
        cmFornecedor.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmFornecedor.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmFornecedor.Parameters.Add("presumo", SqlDbType.VarChar)

        Dim cmFone As New SqlCommand
        cmFone.Connection = cn
        cmFone.CommandText = "insert into fornecedor_fones (cod_fornecedor,codtipofone,fone,obs) values (@pcod_fornecedor,@pcodtipofone,@pfone,@pobs)"
        cmFone.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmFone.Parameters.Add("pcodtipofone", SqlDbType.Int)
        cmFone.Parameters.Add("pfone", SqlDbType.VarChar)
        cmFone.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmInternet As New SqlCommand
        cmInternet.Connection = cn
        cmInternet.CommandText = "insert into fornecedor_internet (cod_fornecedor,codtipointernet,internet,obs) values (@pcod_fornecedor,@pcodtipointernet,@pinternet,@pobs)"
        cmInternet.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmInternet.Parameters.Add("pcodtipointernet", SqlDbType.Int)
        cmInternet.Parameters.Add("pinternet", SqlDbType.VarChar)
        cmInternet.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmConta As New SqlCommand
        cmConta.Connection = cn
        cmConta.CommandText = "insert into fornecedor_contas (cod_fornecedor,codbanco,agencia,conta,codpessoa,cpfcnpj,obs) values (@pcod_fornecedor,@pcodbanco,@pagencia,@pconta,@pcodpessoa,@pcpfcnpj,@pobs)"
        cmConta.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmConta.Parameters.Add("pcodbanco", SqlDbType.Int)
        cmConta.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmConta.Parameters.Add("pconta", SqlDbType.VarChar)
        cmConta.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmConta.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmConta.Parameters.Add("pobs", SqlDbType.VarChar)


        Dim cmCabecalhoI As New SqlCommand
        cmCabecalhoI.Connection = cn
        cmCabecalhoI.CommandText = "insert into cp_nota (codigo,nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs) values (@pcodigo,@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs)"
        cmCabecalhoI.Parameters.Add("pcodigo", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pnota", SqlDbType.VarChar)
        cmCabecalhoI.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmCabecalhoI.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmCabecalhoI.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmCabecalhoI.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmCabecalhoI.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmCabecalhoI.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmCabecalhoI.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmCabecalhoI.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmTituloI As New SqlCommand
        cmTituloI.Connection = cn
        cmTituloI.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,dtvencimento,vloriginal,vldesconto,documento) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento)"
        cmTituloI.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTituloI.Parameters.Add("pnparcela", SqlDbType.Int)
        cmTituloI.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmTituloI.Parameters.Add("pcod_local", SqlDbType.Int)
        cmTituloI.Parameters.Add("pcod_status", SqlDbType.Int)
        cmTituloI.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmTituloI.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmTituloI.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmTituloI.Parameters.Add("pdocumento", SqlDbType.VarChar)

        Dim cmTituloIPago As New SqlCommand
        cmTituloIPago.Connection = cn
        cmTituloIPago.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,dtvencimento,vloriginal,vldesconto,documento,cod_cc,cod_formapagto,dtpagamento,vlpago,dtbaixa,vljuros) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pvlpago,@pdtbaixa,@pvljuros)"
        cmTituloIPago.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("pnparcela", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmTituloIPago.Parameters.Add("pcod_local", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("pcod_status", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmTituloIPago.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmTituloIPago.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmTituloIPago.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmTituloIPago.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmTituloIPago.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cmTituloIPago.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cmTituloIPago.Parameters.Add("pdtbaixa", SqlDbType.Date)
        cmTituloIPago.Parameters.Add("pvljuros", SqlDbType.Decimal)

        ' TRANSACTION
        Dim trans As SqlTransaction
        Dim erro As String
        Dim wc_migrar As String
        Dim wn_saldo As Decimal
        Try
            abrir_cnSQL(cn)
            ' Comando de transação
            trans = cn.BeginTransaction
            ' Insere transação nos comandos
            cmDel.Transaction = trans
            cmPadrao.Transaction = trans
            cmIdent.Transaction = trans
            cmIdentOn_centrocusto.Transaction = trans
            cmSubGrupoConta.Transaction = trans
            cmFornecedor.Transaction = trans
            cmFone.Transaction = trans
            cmInternet.Transaction = trans
            cmConta.Transaction = trans
            cmCabecalhoI.Transaction = trans
            cmTituloI.Transaction = trans
            cmTituloIPago.Transaction = trans

        Catch ex As Exception
            ' If the connection or transaction cannot start, the error is shown here and also
            ' returned to the caller.
            fechar_cn(cn)
            erro_comum(Err.Description)
            Return Err.Description
        End Try

        wc_migrar = ""
        Try
            '-----------------------------------------
            wc_migrar = "cmDel"
            cmDel.CommandText = "delete from cp_ccusto"
            cmDel.ExecuteNonQuery()

            cmDel.CommandText = "delete from cp_subgrupo"
            cmDel.ExecuteNonQuery()

            cmDel.CommandText = "delete from cp_grupo"
            cmDel.ExecuteNonQuery()

            cmDel.CommandText = "delete from cp_contacorrente"
            cmDel.ExecuteNonQuery()

            cmDel.CommandText = "delete from cp_formapagto"
            cmDel.ExecuteNonQuery()


            ' Supplier addresses are deleted and are not re-imported from the legacy file.
            cmDel.CommandText = "delete from fornecedor_enderecos"
            cmDel.ExecuteNonQuery()
            cmDel.CommandText = "delete from fornecedor_fones"
            cmDel.ExecuteNonQuery()
            cmDel.CommandText = "delete from fornecedor_internet"
            cmDel.ExecuteNonQuery()
            cmDel.CommandText = "delete from fornecedor_contas"
            cmDel.ExecuteNonQuery()
            ' Supplier code 1 is kept. The import loop skips legacy codfor 1, so its phones,
            ' internet entries and accounts are not migrated either.
            cmDel.CommandText = "delete from fornecedor where codigo<>1"
            cmDel.ExecuteNonQuery()

            '-----------------------------------------
            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_ccusto ON"
            cmPadrao.ExecuteNonQuery()


            ' Legacy keys are inserted as explicit identity values. Later rows (conta.chavegrupo,
            ' cabpagar.codfor, chavecusto, chaveconta) keep pointing at the same codes.
            cmIdentOn_centrocusto.CommandText = "insert into cp_ccusto (codigo,descricao) values (@pcodigo,@pdescricao)"
            For j = 0 To ds.Tables("centrocusto").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ' Update repaints the bar because the loop runs on the UI thread without
                ' processing messages.
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("centrocusto").Rows(j)
                cmIdentOn_centrocusto.Parameters("pcodigo").Value = newRow("chave")
                cmIdentOn_centrocusto.Parameters("pdescricao").Value = newRow("nome")
                wc_migrar = "cmPadrao - Centro Custo"
                cmIdentOn_centrocusto.ExecuteNonQuery()
                newRow = Nothing
            Next


            cmIdent.CommandText = "SET IDENTITY_INSERT cp_ccusto OFF"
            cmIdent.ExecuteNonQuery()



            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_grupo ON"
            cmPadrao.ExecuteNonQuery()

            cmIdentOn_centrocusto.CommandText = "insert into cp_grupo (codigo,descricao) values (@pcodigo,@pdescricao)"
            For j = 0 To ds.Tables("grupoconta").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("grupoconta").Rows(j)
                cmIdentOn_centrocusto.Parameters("pcodigo").Value = newRow("chavegrupo")
                cmIdentOn_centrocusto.Parameters("pdescricao").Value = newRow("nomegrupo")
                wc_migrar = "cmPadrao - Grupo Conta"
                cmIdentOn_centrocusto.ExecuteNonQuery()
                newRow = Nothing
            Next

            cmIdent.CommandText = "SET IDENTITY_INSERT cp_grupo OFF"
            cmIdent.ExecuteNonQuery()


            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_subgrupo ON"
            cmPadrao.ExecuteNonQuery()
            For j = 0 To ds.Tables("conta").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("conta").Rows(j)
                cmSubGrupoConta.Parameters("pcodigo").Value = newRow("chaveconta")
                cmSubGrupoConta.Parameters("pcod_grupo").Value = newRow("chavegrupo")


                cmSubGrupoConta.Parameters("pdescricao").Value = UCase(stValido(newRow("descrconta")))
                Try
                    wc_migrar = "cmSubGrupoConta"
                    cmSubGrupoConta.ExecuteNonQuery()
                Catch ex As Exception
                    ' A duplicate description is retried once as the first 20 characters plus a
                    ' space and j formatted by strzeron to width 4. A second failure goes to the
                    ' outer catch and rolls everything back.
                    If verificar_texto_existe_string(Err.Description, "CPSUBGRUPO_DESCRICAO_UN") Then
                        cmSubGrupoConta.Parameters("pdescricao").Value = Mid(UCase(stValido(newRow("descrconta"))), 1, 20) & " " & strzeron(j, 4)
                        wc_migrar = "cmSubGrupoConta"
                        cmSubGrupoConta.ExecuteNonQuery()
                    Else
                        Throw
                    End If
                End Try


                newRow = Nothing
            Next
            cmIdent.CommandText = "SET IDENTITY_INSERT cp_subgrupo OFF"
            cmIdent.ExecuteNonQuery()

            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_contacorrente ON"
            cmPadrao.ExecuteNonQuery()

            cmIdentOn_centrocusto.CommandText = "insert into cp_contacorrente (codigo,descricao) values (@pcodigo,@pdescricao)"
            For j = 0 To ds.Tables("contacorrente").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("contacorrente").Rows(j)
                cmIdentOn_centrocusto.Parameters("pcodigo").Value = newRow("chave")
                cmIdentOn_centrocusto.Parameters("pdescricao").Value = newRow("nome")
                wc_migrar = "cmPadrao - ContaCorrente"
                cmIdentOn_centrocusto.ExecuteNonQuery()
                newRow = Nothing
            Next

            cmIdent.CommandText = "SET IDENTITY_INSERT cp_contacorrente OFF"
            cmIdent.ExecuteNonQuery()


            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_formapagto ON"
            cmPadrao.ExecuteNonQuery()
            cmIdentOn_centrocusto.CommandText = "insert into cp_formapagto (codigo,descricao) values (@pcodigo,@pdescricao)"
            For j = 0 To ds.Tables("tipopagamento").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("tipopagamento").Rows(j)
                cmIdentOn_centrocusto.Parameters("pcodigo").Value = newRow("chavetipopagto")
                cmIdentOn_centrocusto.Parameters("pdescricao").Value = newRow("descrtipo")
                wc_migrar = "cmPadrao - ContaCorrente"
                cmIdentOn_centrocusto.ExecuteNonQuery()
                newRow = Nothing
            Next

            cmIdent.CommandText = "SET IDENTITY_INSERT cp_formapagto OFF"
            cmIdent.ExecuteNonQuery()

            cmPadrao.CommandText = "SET IDENTITY_INSERT fornecedor ON"
            cmPadrao.ExecuteNonQuery()

            Dim wc_razao As String
            '-- Fornecedor

            For j = 0 To ds.Tables("fornecedor").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                Dim newRow As DataRow = ds.Tables("fornecedor").Rows(j)


                If newRow("codfor") <> 1 Then
                    cmFornecedor.Parameters("pcodigo").Value = newRow("codfor")

                    ' A null or blank razao falls back to the trimmed fantasia.
                    If IsDBNull(newRow("razao")) Then
                        wc_razao = Trim(newRow("fantasia"))
                    Else
                        If Trim(newRow("razao")) = "" Then
                            wc_razao = Trim(newRow("fantasia"))
                        Else
                            wc_razao = Trim(newRow("razao"))
                        End If
                    End If

                    cmFornecedor.Parameters("prazao").Value = wc_razao
                    cmFornecedor.Parameters("pfantasia").Value = newRow("fantasia")

                    cmFornecedor.Parameters("pcontato").Value = newRow("contato")
                    cmFornecedor.Parameters("pobs").Value = newRow("obs")

                    cmFornecedor.Parameters("pdatacadastro").Value = Today
                    ' Every migrated supplier is stored with codpessoa 2 and blank cpf, cnpj and
                    ' documento. The registration date is the day of the migration.
                    cmFornecedor.Parameters("pcodpessoa").Value = 2
                    cmFornecedor.Parameters("pcpf").Value = ""
                    cmFornecedor.Parameters("pcnpj").Value = ""
                    cmFornecedor.Parameters("pdocumento").Value = ""
                    cmFornecedor.Parameters("presumo").Value = newRow("resumo")

                    Try
                        wc_migrar = "cmFornecedor - CodFor " & newRow("codfor").ToString
                        cmFornecedor.ExecuteNonQuery()
                    Catch ex As Exception
                        ' The razao constraint is checked before fantasia. A retry shortens razao
                        ' to 56 characters plus a space and j formatted to width 3. A failing
                        ' retry ends the whole migration.
                        If verificar_texto_existe_string(Err.Description, "FORNECEDOR_RAZAO_UN") Then
                            cmFornecedor.Parameters("prazao").Value = Mid(wc_razao, 1, 56) & " " & strzeron(j, 3)
                            wc_migrar = "cmFornecedor - CodFor " & newRow("codfor").ToString
                            cmFornecedor.ExecuteNonQuery()
                        ElseIf verificar_texto_existe_string(Err.Description, "FORNECEDOR_FANTASIA_UN") Then
                            ' Fantasia is retried as its first 26 characters plus a space and j
                            ' formatted to width 3.
                            cmFornecedor.Parameters("pfantasia").Value = Mid(Trim(stValido(newRow("fantasia"))), 1, 26) & " " & strzeron(j, 3)
                            wc_migrar = "cmFornecedor - CodFor " & newRow("codfor").ToString
                            cmFornecedor.ExecuteNonQuery()
                        Else
                            Throw
                        End If
                    End Try


                    ' Fones
                    For k = 0 To ds.Tables("fonesfor").Rows.Count - 1
                        ' Each supplier scans the whole child table. The cost grows as suppliers
                        ' times child rows.
                        If newRow("codfor") = ds.Tables("fonesfor").Rows(k)("codfor") Then
                            ProgressBarControl1.PerformStep()
                            ProgressBarControl1.Update()
                            cmFone.Parameters("pcod_fornecedor").Value = newRow("codfor")
                            cmFone.Parameters("pcodtipofone").Value = ds.Tables("fonesfor").Rows(k)("codtipotelefone")
                            cmFone.Parameters("pfone").Value = ds.Tables("fonesfor").Rows(k)("telefone")
                            cmFone.Parameters("pobs").Value = ds.Tables("fonesfor").Rows(k)("obs")
                            wc_migrar = "cmFone - CodFor " & newRow("codfor").ToString
                            cmFone.ExecuteNonQuery()
                        End If
                    Next

                    ' INternet
                    For k = 0 To ds.Tables("internetfor").Rows.Count - 1
                        If newRow("codfor") = ds.Tables("internetfor").Rows(k)("codfor") Then
                            ProgressBarControl1.PerformStep()
                            ProgressBarControl1.Update()
                            cmInternet.Parameters("pcod_fornecedor").Value = newRow("codfor")
                            cmInternet.Parameters("pcodtipointernet").Value = ds.Tables("internetfor").Rows(k)("codtipointernet")
                            cmInternet.Parameters("pinternet").Value = ds.Tables("internetfor").Rows(k)("internet")
                            cmInternet.Parameters("pobs").Value = ds.Tables("internetfor").Rows(k)("obs")
                            wc_migrar = "cmInternet - CodFor " & newRow("codfor").ToString
                            cmInternet.ExecuteNonQuery()
                        End If
                    Next

                    ' Conta
                    For k = 0 To ds.Tables("contasfor").Rows.Count - 1
                        If newRow("codfor") = ds.Tables("contasfor").Rows(k)("codfor") Then
                            ProgressBarControl1.PerformStep()
                            ProgressBarControl1.Update()
                            cmConta.Parameters("pcod_fornecedor").Value = newRow("codfor")
                            cmConta.Parameters("pcodbanco").Value = ds.Tables("contasfor").Rows(k)("codbanco")
                            cmConta.Parameters("pagencia").Value = ds.Tables("contasfor").Rows(k)("agencia")
                            cmConta.Parameters("pconta").Value = ds.Tables("contasfor").Rows(k)("conta")

                            ' Only "F" maps to codpessoa 1 with the cpf column. Any other value
                            ' maps to 2 with the cnpj column.
                            If ds.Tables("contasfor").Rows(k)("pessoa") = "F" Then
                                cmConta.Parameters("pcodpessoa").Value = 1
                                cmConta.Parameters("pcpfcnpj").Value = ds.Tables("contasfor").Rows(k)("cpf")
                            Else
                                cmConta.Parameters("pcodpessoa").Value = 2
                                cmConta.Parameters("pcpfcnpj").Value = ds.Tables("contasfor").Rows(k)("cnpj")
                            End If

                            cmConta.Parameters("pobs").Value = ds.Tables("contasfor").Rows(k)("obs")
                            wc_migrar = "cmConta - CodFor " & newRow("codfor").ToString
                            cmConta.ExecuteNonQuery()
                        End If
                    Next
                End If
                newRow = Nothing
            Next

            cmIdent.CommandText = "SET IDENTITY_INSERT fornecedor OFF"
            cmIdent.ExecuteNonQuery()

            'Nota
            cmPadrao.CommandText = "SET IDENTITY_INSERT cp_nota ON"
            cmPadrao.ExecuteNonQuery()
            For j = 0 To ds.Tables("cabpagar").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()

                Dim newRow As DataRow = ds.Tables("cabpagar").Rows(j)

                cmCabecalhoI.Parameters("pcodigo").Value = newRow("chavecpagar")
                cmCabecalhoI.Parameters("pnota").Value = newRow("ndocc")
                cmCabecalhoI.Parameters("pcod_ccusto").Value = newRow("chavecusto")
                cmCabecalhoI.Parameters("pcod_fornecedor").Value = newRow("codfor")
                ' The group comes from the conta row whose chaveconta matches, not from cabpagar.
                cmCabecalhoI.Parameters("pcod_grupo").Value = find_dataset_int(ds.Tables("conta"), "chaveconta", "chavegrupo", newRow("chaveconta"))
                cmCabecalhoI.Parameters("pcod_subgrupo").Value = newRow("chaveconta")
                cmCabecalhoI.Parameters("pdtemissao").Value = dtValida(newRow("dtemissao"))
                ' The launch date is copied from the emission date. The net value equals the gross
                ' value with no discount.
                cmCabecalhoI.Parameters("pdtlanca").Value = dtValida(newRow("dtemissao"))
                cmCabecalhoI.Parameters("pvlbruto").Value = vlValido10_2(newRow("valorc"))
                cmCabecalhoI.Parameters("pvldesconto").Value = 0
                cmCabecalhoI.Parameters("pvlliquido").Value = vlValido10_2(newRow("valorc"))
                cmCabecalhoI.Parameters("pcod_usuario").Value = 1
                cmCabecalhoI.Parameters("pautomatico").Value = newRow("automatico")
                ' Observations are cut to 300 characters.
                cmCabecalhoI.Parameters("pobs").Value = Trim(Mid(newRow("obs").ToString, 1, 300))

                wc_migrar = "cmCabecalhoI - ChaveCPagar " & newRow("chavecpagar").ToString
                cmCabecalhoI.ExecuteNonQuery()

                For k = 0 To ds.Tables("detpagar").Rows.Count - 1
                    If newRow("chavecpagar") = ds.Tables("detpagar").Rows(k)("chavecpagar") Then
                        ProgressBarControl1.PerformStep()
                        ProgressBarControl1.Update()

                        Dim newRowIt As DataRow = ds.Tables("detpagar").Rows(k)

                        ' titulos
                        If newRowIt("status") = "A" Then
                            cmTituloI.Parameters("pcod_nota").Value = newRowIt("chavecpagar")
                            cmTituloI.Parameters("pnparcela").Value = newRowIt("nparcela")
                            If IsDBNull(newRowIt("ndocd")) Then
                                cmTituloI.Parameters("ptitulo").Value = ""
                            Else
                                ' The title number keeps at most 15 characters of ndocd. A null
                                ' ndocd becomes an empty string.
                                cmTituloI.Parameters("ptitulo").Value = Mid(newRowIt("ndocd"), 1, 15)
                            End If
                            cmTituloI.Parameters("pcod_local").Value = 2
                            cmTituloI.Parameters("pcod_status").Value = 1
                            cmTituloI.Parameters("pdtvencimento").Value = dtValida(newRowIt("dtvenc"))
                            cmTituloI.Parameters("pvloriginal").Value = vlValido10_2(newRowIt("valord"))
                            cmTituloI.Parameters("pvldesconto").Value = 0
                            cmTituloI.Parameters("pdocumento").Value = ""
                            wc_migrar = "cmTituloI - ChaveCPagar " & newRowIt("chavecpagar").ToString
                            cmTituloI.ExecuteNonQuery()
                        Else
                            cmTituloIPago.Parameters("pcod_nota").Value = newRowIt("chavecpagar")
                            cmTituloIPago.Parameters("pnparcela").Value = newRowIt("nparcela")
                            If IsDBNull(newRowIt("ndocd")) Then
                                cmTituloIPago.Parameters("ptitulo").Value = ""
                            Else
                                cmTituloIPago.Parameters("ptitulo").Value = Mid(newRowIt("ndocd"), 1, 15)
                            End If
                            cmTituloIPago.Parameters("pcod_local").Value = 2
                            cmTituloIPago.Parameters("pcod_status").Value = 2
                            cmTituloIPago.Parameters("pdtvencimento").Value = dtValida(newRowIt("dtvenc"))
                            cmTituloIPago.Parameters("pvloriginal").Value = vlValido10_2(newRowIt("valord"))
                            cmTituloIPago.Parameters("pvlpago").Value = vlValido10_2(newRowIt("vlpago"))

                            ' Any difference between the original and the paid amount is split by
                            ' sign. A positive balance is stored as a discount, for example valord
                            ' 100.00 and vlpago 95.50 give saldo 4.50 and vldesconto 4.50.
                            wn_saldo = vlValido10_2(newRowIt("valord")) - vlValido10_2(newRowIt("vlpago"))
                            ' The source amounts may carry more than two decimal places, so the
                            ' difference is rounded to cents before it is compared with zero below.
                            wn_saldo = Math.Round(wn_saldo, 2)

                            If wn_saldo = 0 Then
                                cmTituloIPago.Parameters("pvldesconto").Value = 0
                                cmTituloIPago.Parameters("pvljuros").Value = 0
                            Else
                                If wn_saldo > 0 Then
                                    cmTituloIPago.Parameters("pvldesconto").Value = wn_saldo
                                    cmTituloIPago.Parameters("pvljuros").Value = 0
                                Else
                                    cmTituloIPago.Parameters("pvldesconto").Value = 0
                                    cmTituloIPago.Parameters("pvljuros").Value = -wn_saldo
                                End If
                            End If

                            cmTituloIPago.Parameters("pdtpagamento").Value = dtValida(newRowIt("dtpagto"))
                            cmTituloIPago.Parameters("pdtbaixa").Value = dtValida(newRowIt("dtpagto"))
                            ' This call must run before the three parameters below, because it
                            ' fills wn_codcc, wn_codformapagto and wc_documento for this
                            ' chavedpagar.
                            variavies_pagamento(newRowIt("chavedpagar"))
                            cmTituloIPago.Parameters("pdocumento").Value = wc_documento
                            cmTituloIPago.Parameters("pcod_cc").Value = wn_codcc
                            cmTituloIPago.Parameters("pcod_formapagto").Value = wn_codformapagto

                            wc_migrar = "cmTituloIPago - ChaveCPagar " & newRowIt("chavecpagar").ToString
                            cmTituloIPago.ExecuteNonQuery()
                        End If


                        newRowIt = Nothing
                    End If
                Next

                newRow = Nothing
            Next

            cmIdent.CommandText = "SET IDENTITY_INSERT cp_nota OFF"
            cmIdent.ExecuteNonQuery()

            ' -------------------------
            trans.Commit()
            fechar_cn(cn)
            ' The bar is forced to full. Skipped supplier 1 children, parametros rows and
            ' unmatched pagpagar rows are counted in the maximum but never stepped.
            ProgressBarControl1.EditValue = ProgressBarControl1.Properties.Maximum
            Return ""
        Catch ex As Exception
            Try
                ' If the rollback itself fails, only that error is returned, without the step
                ' name.
                trans.Rollback()
                fechar_cn(cn)
                erro = wc_migrar & " - " & Err.Description
                Return erro
            Catch ex1 As Exception
                erro = Err.Description
                Return erro
            End Try
        End Try
    End Function
    Function variavies_pagamento(wn_chavedpagar As Integer) As Boolean
        ' These defaults stay in place when no pagpagar row matches. The caller then writes blank
        ' document, form 0 and the fallback account.
        wn_codcc = 0
        wn_codformapagto = 0
        wc_documento = ""

        For k = 0 To ds.Tables("pagpagar").Rows.Count - 1
            Dim newRowP As DataRow = ds.Tables("pagpagar").Rows(k)
            If newRowP("chavedpagar") = wn_chavedpagar Then
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                ' Only the first pagpagar row matching chavedpagar is used. A debited account of 0
                ' is stored as 1.
                wn_codcc = IIf(newRowP("contadebitada") = 0, 1, newRowP("contadebitada"))
                wn_codformapagto = newRowP("codtipopagamento")
                wc_documento = stValido(newRowP("chequepagto"))
                Exit For
            End If
            newRowP = Nothing
        Next

        Dim wn_coddefault As Integer = 0
        Dim wb_achou As Boolean = False
        ' If the account code is not among the migrated contacorrente keys, the first
        ' contacorrente key is used instead. If contacorrente is empty, wn_codcc ends as 0.
        For k = 0 To ds.Tables("contacorrente").Rows.Count - 1
            Dim newRowP As DataRow = ds.Tables("contacorrente").Rows(k)
            If k = 0 Then
                wn_coddefault = newRowP("chave")
            End If
            If newRowP("chave") = wn_codcc Then
                wb_achou = True
                Exit For
            End If

            newRowP = Nothing
        Next
        If wb_achou = False Then
            wn_codcc = wn_coddefault
        End If

        Return True
    End Function
    ''' <summary>
    ''' Null and non-date values become DBNull. Dates are clamped to 01/01/1900 through 01/01/2079,
    ''' and both literals read the same under day-first and month-first cultures.
    ''' </summary>
    Public Function dtValida(ByVal wd_data As Object) As Object
        Dim wd_rst As Object = DBNull.Value

        If IsDBNull(wd_data) Then
            wd_rst = DBNull.Value
        Else
            If IsDate(wd_data) Then
                If wd_data < CDate("01/01/1900") Then
                    wd_rst = CDate("01/01/1900")
                Else
                    If wd_data > CDate("01/01/2079") Then
                        wd_rst = CDate("01/01/2079")
                    Else
                        wd_rst = wd_data
                    End If
                End If
            Else
                wd_rst = DBNull.Value
            End If
        End If

        Return wd_rst
    End Function
    ''' <summary>
    ''' Null becomes an empty string. Any other value is returned trimmed.
    ''' </summary>
    Function stValido(ByVal wc_string As Object) As Object
        Dim wc_valor As Object = ""
        If Not IsDBNull(wc_string) Then
            wc_valor = Trim(wc_string)
        End If
        Return wc_valor
    End Function
    ''' <summary>
    ''' Values above 9,999,999.99 or below -999,999.99 become 0, for example 12,000,000 yields 0.
    ''' The result is a Decimal.
    ''' </summary>
    Function vlValido10_2(ByVal wn_valor As Double) As Decimal
        Dim wn_valorsaida As Decimal
        If wn_valor > 9999999.99 Then
            wn_valorsaida = 0
        Else
            If wn_valor < -999999.99 Then
                wn_valorsaida = 0
            Else
                wn_valorsaida = wn_valor
            End If
        End If
        Return wn_valorsaida
    End Function
    ''' <summary>
    ''' Marks the migrar row at the given index as 100 percent migrated.
    ''' </summary>
    Public Function percentual_total(ByVal wn_linha As Integer) As Boolean
        DsManutencao.migrar.Rows(wn_linha)("migrado") = 100
        Return True
    End Function

End Class
