Imports System.Data.OleDb
''' <summary>
''' Screen that loads the legacy financial tables into ds, shows their row counts and writes them to
''' SQL Server in one transaction. It runs only against a database that has customers but no
''' com_cabec rows.
''' </summary>
Public Class frmMigrarSegFlexFinanceiro
    ''' <summary>
    ''' One DataTable per legacy table, created in Load and filled by carrega_tabela_unica.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' The connection string is rebuilt from lblEscolhido.Text before each use.
    ''' </summary>
    Dim cnMDB As OleDbConnection = nova_conexao_mdb()
    ''' <summary>
    ''' Error text from the last failed correction or load of the legacy file.
    ''' </summary>
    Dim wc_errocarregaMDB As String
    ''' <summary>
    ''' Producer that receives 100% of the split for invoices without a matching commission
    ''' instalment.
    ''' </summary>
    Dim wn_produtorcorretora As Integer = 1

    Private Sub frmMigrarSegFlexFinanceiro_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not conexao_mdb_disponivel(cnMDB) Then Me.Dispose() : Exit Sub

        ' Dispose inside Load closes the form before any control below is set up.
        If verifica_banco_vazio() = False Then
            Me.Dispose()
            Exit Sub
        End If

        lblEscolhido.Text = ""
        lblCorretora.Text = ""
        DsManutencao.migrar.Rows.Clear()

        ' The second argument becomes the ORDER BY of the load query. seg_proposta, com_rateio,
        ' com_parcelas and seg_parcelas must keep chaveproposta as their first sort key, because
        ' fazer_migracao walks them in step with forward-only cursors. Changing these clauses
        ' drops child rows or attaches them to the wrong proposal without any error. The call
        ' order here is also the order of the grid rows and of the loading in carregar_ds_segflex.
        criar_tabelas_registros("parametros", "")
        criar_tabelas_registros("produtores", "")
        criar_tabelas_registros("seg_proposta", "chaveproposta")
        criar_tabelas_registros("com_parcelas", "chaveproposta,chavefatura,nparcela")
        criar_tabelas_registros("com_extra", "")
        criar_tabelas_registros("com_rateio", "chaveproposta,codprod")
        criar_tabelas_registros("com_extrato", "chaveextrato")
        criar_tabelas_registros("faturas", "")
        criar_tabelas_registros("seg_parcelas", "chaveproposta,chavefatura,nparcela")
        criar_tabelas_registros("impostos", "")

        ' Migration stays disabled until a file has been loaded without errors.
        navMigrar.Enabled = False

        navCarregarUltimo.Enabled = True
        ' "Carregar Último" is offered only when a non-blank previous path is available.
        If IsDBNull(wc_caminhosdbf) Then
            navCarregarUltimo.Enabled = False
        Else
            wc_caminhosdbf = Trim(wc_caminhosdbf)
            If wc_caminhosdbf = "" Then
                navCarregarUltimo.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates the empty DataTable for one legacy table in ds and adds its row to migrar, along
    ''' with the ORDER BY clause used to load it. Always returns True.
    ''' </summary>
    Public Function criar_tabelas_registros(wc_nometabela As String, wc_ordem As String) As Boolean

        Rotinas.criar_tabela(wc_nometabela, ds)

        DsManutencao.migrar.Rows.Add()
        With DsManutencao.migrar.Rows(DsManutencao.migrar.Rows.Count - 1)
            .Item("tabela") = wc_nometabela
            .Item("ordem") = wc_ordem
        End With

        criar_tabelas_registros = True

    End Function

    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked

        OpenFileDialog1.InitialDirectory = "c:"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "SegFlex|sfdb.mdb"
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If


        Dim wc_arquivosemcaminho As String = FileNameWithoutPath(OpenFileDialog1.FileName)
        ' A name typed into the dialog is not limited by the filter, so the name is checked again
        ' here, ignoring case and surrounding spaces.
        wc_arquivosemcaminho = Trim(LCase(wc_arquivosemcaminho))

        If wc_arquivosemcaminho <> "sfdb.mdb" Then
            mensagem("Atenção!", "Arquivo selecionado inválido.")
            Exit Sub
        End If

        If confirma("Carregar", "Pode carregar Banco de Dados " & OpenFileDialog1.FileName & " ?", True) = False Then
            Exit Sub
        End If

        ' Both eliminar_erros_segflex and carregar_ds_segflex build their connection string from
        ' lblEscolhido.Text, so the label must hold the path before they run.
        lblEscolhido.Text = OpenFileDialog1.FileName
        ' Remembered for "Carregar Último".
        wc_caminhosdbf = OpenFileDialog1.FileName

        wc_errocarregaMDB = ""
        ' Runs before loading, so that the corrected seg_parcelas rows are the ones read into ds.
        wc_errocarregaMDB = eliminar_erros_segflex()
        If wc_errocarregaMDB <> "" Then
            Rotinas.erro_comum("Arquivo Access deve ser verificado. " & wc_errocarregaMDB & ".")
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
            Exit Sub
        End If
        If carregar_ds_segflex() = False Then
            Rotinas.erro_comum(wc_errocarregaMDB)
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
            Exit Sub
        End If

        navMigrar.Enabled = True

        ' The brokerage name comes from the first parametros row; an empty parametros table raises
        ' an exception here.
        lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

    End Sub

    ''' <summary>
    ''' Same load as navBuscar, using the remembered path without the dialog or the file-name check.
    ''' </summary>
    Private Sub navCarregarUltimo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregarUltimo.LinkClicked

        If confirma("Carregar", "Pode carregar Banco de Dados " & wc_caminhosdbf & " ?", True) = False Then
            Exit Sub
        End If

        lblEscolhido.Text = wc_caminhosdbf

        wc_errocarregaMDB = ""
        wc_errocarregaMDB = eliminar_erros_segflex()
        If wc_errocarregaMDB <> "" Then
            Rotinas.erro_comum("Arquivo Access deve ser verificado. " & wc_errocarregaMDB & ".")
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
            Exit Sub
        End If
        If carregar_ds_segflex() = False Then
            Rotinas.erro_comum(wc_errocarregaMDB)
            lblEscolhido.Text = ""
            lblCorretora.Text = ""
            Exit Sub
        End If

        navMigrar.Enabled = True

        lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

    End Sub

    ''' <summary>
    ''' Returns the part after the last directory separator; a path ending in a separator gives "".
    ''' </summary>
    Public Function FileNameWithoutPath(ByVal FullPath As String) As String
        Return System.IO.Path.GetFileName(FullPath).ToString()
    End Function

    ''' <summary>
    ''' This screen's precondition: customers must already have been migrated and com_cabec must be
    ''' empty. Returns False, after telling the user why, when either check fails or the counts
    ''' cannot be read.
    ''' </summary>
    Public Function verifica_banco_vazio() As Boolean

        Dim wn_clientes As Boolean = True
        Dim wn_erroconexao As Boolean = True
        Dim wn_qtdclientes As Integer = 0
        Dim wn_qtdcomissoes As Integer = 0

        Try

            exibir_aguardando()

            ' Each count function catches its own errors and returns -1, so a failed query is
            ' reported by the -1 checks below, not as a connection failure.
            wn_qtdclientes = frmMigrarSegFlex_qtdclientes()
            wn_qtdcomissoes = frmMigrarSegFlex_qtdcomcabec()

        Catch ex As Exception

            wn_erroconexao = False

        Finally

            fechar_aguardando()

        End Try

        If wn_erroconexao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            verifica_banco_vazio = False
            Exit Function
        End If

        If wn_qtdclientes = -1 Then
            mensagem("Atenção!", "Erro ao carregar arquivos.")
            verifica_banco_vazio = False
            Exit Function
        End If

        If wn_qtdcomissoes = -1 Then
            mensagem("Atenção!", "Erro ao carregar arquivos.")
            verifica_banco_vazio = False
            Exit Function
        End If

        If wn_qtdclientes = 0 Then
            mensagem("Atenção!", "Não existem clientes cadastrados. Faça primeiro a migração dee Clientes e Seguros.")
            verifica_banco_vazio = False
            Exit Function
        End If


        ' Any existing com_cabec row blocks the migration, so it can run only once against a
        ' database.
        If wn_qtdcomissoes > 0 Then
            mensagem("Atenção!", "Existem comissões cadastradas. Migração não pode ser feita.")
            verifica_banco_vazio = False
            Exit Function
        End If

        verifica_banco_vazio = True

    End Function

    ''' <summary>
    ''' Returns the number of rows in clientes with a non-null codcli, or -1 on any error.
    ''' </summary>
    Public Function frmMigrarSegFlex_qtdclientes() As Integer

        frmMigrarSegFlex_qtdclientes = 0

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select count(codcli) as total from clientes"

        Try

            abrir_cnSQL(cn)
            frmMigrarSegFlex_qtdclientes = cm.ExecuteScalar
            fechar_cn(cn)

        Catch ex As Exception

            frmMigrarSegFlex_qtdclientes = -1

        End Try

    End Function

    ''' <summary>
    ''' Returns the number of rows in com_cabec with a non-null codigo, or -1 on any error.
    ''' </summary>
    Public Function frmMigrarSegFlex_qtdcomcabec() As Integer

        frmMigrarSegFlex_qtdcomcabec = 0

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select count(codigo) as total from com_cabec"

        Try

            abrir_cnSQL(cn)
            frmMigrarSegFlex_qtdcomcabec = cm.ExecuteScalar
            fechar_cn(cn)

        Catch ex As Exception

            frmMigrarSegFlex_qtdcomcabec = -1

        End Try

    End Function

    ''' <summary>
    ''' Loads every table listed in migrar, records its row count for the grid and picks the
    ''' brokerage's own producer. Returns False at the first table that fails, with the error text
    ''' in wc_errocarregaMDB.
    ''' </summary>
    Public Function carregar_ds_segflex() As Boolean

        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<password>;Data Source=" & lblEscolhido.Text

        exibir_aguardando()

        For wn_linha As Integer = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(wn_linha)
                If carrega_tabela_unica(.Item("tabela"), .Item("ordem")) = False Then
                    carregar_ds_segflex = False
                    Exit Function
                End If
                ' qtd feeds the grid and its footer sum; migrado is reset to 0.
                .Item("qtd") = ds.Tables.Item(.Item("tabela")).Rows.Count
                .Item("migrado") = 0
            End With
        Next

        'pegar corretora
        For wn_linha As Integer = 0 To ds.Tables.Item("produtores").Rows.Count - 1
            With ds.Tables.Item("produtores").Rows(wn_linha)
                If .Item("corretora") = 1 Then
                    wn_produtorcorretora = .Item("codprod")
                    Exit For
                End If
            End With
        Next

        fechar_aguardando()

        carregar_ds_segflex = True

    End Function

    ''' <summary>
    ''' Empties the rows of each table listed in migrar; the tables and their columns stay.
    ''' </summary>
    Public Function limpar_ds_segflex() As Boolean

        exibir_aguardando()

        For wn_linha As Integer = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(wn_linha)
                ds.Tables.Item(.Item("tabela")).Clear()
            End With
        Next

        fechar_aguardando()

        limpar_ds_segflex = True

    End Function

    ''' <summary>
    ''' Writes to the legacy file itself: instalments whose codbanco is not in apoiobanco get
    ''' codbanco 0, formapag 3 and blank bank fields. This update is not part of the SQL Server
    ''' transaction, so it stays even if the migration later fails. Returns "" on success or the
    ''' error text.
    ''' </summary>
    Public Function eliminar_erros_segflex() As String

        eliminar_erros_segflex = ""

        Dim cmMdbInsert As OleDbCommand

        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<password>;Data Source=" & lblEscolhido.Text

        cmMdbInsert = New OleDbCommand
        cmMdbInsert.Connection = cnMDB

        Dim cmMdbIncfav As New OleDbCommand
        cmMdbIncfav.Connection = cnMDB
        cmMdbIncfav.Parameters.Add("pcodramo", OleDbType.Integer)

        Dim dtRamos As New DataTable("ramos")
        Dim cmAuxiliar As New OleDbCommand

        cmAuxiliar.Connection = cnMDB
        cmAuxiliar.CommandText = "select * from ramos"

        exibir_aguardando()

        Try

            cnMDB.Open()

            Dim dadowhatsnew As New OleDbDataAdapter(cmAuxiliar)
            dadowhatsnew.Fill(dtRamos)

            cmMdbInsert.CommandText = "update seg_parcelas set codbanco=0,formapag=3,agencia='',conta='',cpfcnpj='' where codbanco not in (select codigo from apoiobanco)"
            cmMdbInsert.ExecuteNonQuery()

            cnMDB.Close()

            eliminar_erros_segflex = ""

        Catch ex As Exception

            eliminar_erros_segflex = Err.Description
            cnMDB.Close()

        End Try

        fechar_aguardando()

    End Function

    ''' <summary>
    ''' Fills one DataTable in ds from the legacy table of the same name, optionally ordered. The
    ''' name and the ordering come from the migrar rows created in Load.
    ''' </summary>
    Public Function carrega_tabela_unica(ByVal wc_nometabela As String, ByVal wc_ordem As String) As Boolean

        Dim cmAuxiliar As New OleDbCommand
        cmAuxiliar.Connection = cnMDB

        Try

            If wc_ordem = "" Then
                cmAuxiliar.CommandText = "select * from " & wc_nometabela
            Else
                cmAuxiliar.CommandText = "select * from " & wc_nometabela & " order by " & wc_ordem
            End If

            ' Cleared first, so loading the file a second time does not duplicate rows.
            ds.Tables(wc_nometabela).Rows.Clear()

            Dim dadowhatsnew As New OleDbDataAdapter(cmAuxiliar)
            ' Fill opens cnMDB when it is closed and closes it again afterwards.
            dadowhatsnew.Fill(ds.Tables(wc_nometabela))

            carrega_tabela_unica = True

        Catch ex As Exception

            wc_errocarregaMDB = Err.Description
            carrega_tabela_unica = False

        End Try

    End Function

    ''' <summary>
    ''' Clears every loaded table and zeroes the counts shown in the grid.
    ''' </summary>
    Public Function limpar_todas_tabelas_access() As Boolean

        For wn_itens As Integer = 0 To ds.Tables.Count - 1
            ds.Tables(wn_itens).Rows.Clear()
        Next

        For wn_indice As Integer = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(wn_indice)
                .Item("qtd") = 0
                .Item("migrado") = 0
            End With
        Next

        limpar_todas_tabelas_access = True

    End Function

    ''' <summary>
    ''' Closes the form without writing anything to the server.
    ''' </summary>
    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Requires at least one proposal, sizes the progress bar, asks for confirmation, runs the
    ''' migration and closes the form whatever the result.
    ''' </summary>
    Private Sub navMigrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMigrar.LinkClicked

        lblEscolhido.Text = Trim(lblEscolhido.Text)

        If ds.Tables.Item("seg_proposta").Rows.Count = 0 Then
            mensagem("Atenção!", "Não foram encontradas propostas para fazer a migração!")
            Exit Sub
        End If

        ' The bar's maximum is the sum of the counts of five of the tables whose loops step the
        ' bar. For example, 120 propostas, 300 com_parcelas, 5 com_extra, 40 faturas and 60
        ' com_extrato give 525.
        Dim wn_contalinha As Integer = 0
        For wn_linha As Integer = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(wn_linha)
                If .Item("tabela") = "seg_proposta" Or
                    .Item("tabela") = "com_parcelas" Or
                    .Item("tabela") = "com_extra" Or
                    .Item("tabela") = "faturas" Or
                    .Item("tabela") = "com_extrato" Then
                    wn_contalinha = wn_contalinha + .Item("qtd")
                End If
            End With
        Next

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = wn_contalinha
        ProgressBarControl1.Properties.Minimum = 0

        If confirma("Migrar", "Confirma migração do Financeiro do Banco de Dados ?", True) = False Then
            Exit Sub
        End If

        Dim wc_erromigra As String
        wc_erromigra = ""

        exibir_aguardando()

        wc_erromigra = fazer_migracao()

        fechar_aguardando()

        If wc_erromigra = "" Then

            mensagem("Migração", "Migração do Financeiro do Banco de Dados do SegFlex concluída com sucesso !")

        Else

            ' The transaction has already been rolled back; the loaded tables and counts are
            ' cleared before the form closes.
            erro_comum(wc_erromigra)
            limpar_todas_tabelas_access()
            navMigrar.Enabled = False

        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Writes everything loaded from the legacy file inside one SqlTransaction, in fixed passes.
    ''' The passes are: proposals (with their headers, commission instalments, splits and insured
    ''' instalments), extra instalments, com_extra entries, invoices, the producer statement and
    ''' taxes. Returns "" after the commit, or the failing step and error text after a rollback.
    ''' </summary>
    Public Function fazer_migracao() As String

        ' cmComCabec and cmComParcela carry no fixed text. They are reused below only to switch
        ' IDENTITY_INSERT for com_pagprodutor on and off.
        Dim cmComCabec As New SqlClient.SqlCommand
        cmComCabec.Connection = cn

        Dim cmComParcela As New SqlClient.SqlCommand
        cmComParcela.Connection = cn

        Dim cmComCabecInclui As New SqlClient.SqlCommand
        cmComCabecInclui.Connection = cn
        cmComCabecInclui.CommandText = "insert into com_cabec (cod_proposta,cod_tipolanca,qtd_parcelas,dtproducao,premioliquido,custoapolice,adicional,iof,impostoretido,parcelacalculo,comissaotrab,cod_dc,qtd_comissao,valorcomissao,comissaobruta,desconto,tipo_data,tipo_segunda,obs) values (@pcod_proposta,@pcod_tipolanca,@pqtd_parcelas,@pdtproducao,@ppremioliquido,@pcustoapolice,@padicional,@piof,@pimpostoretido,@pparcelacalculo,@pcomissaotrab,@pcod_dc,@pqtd_comissao,@pvalorcomissao,@pcomissaobruta,@pdesconto,@ptipo_data,@ptipo_segunda,@pobs)"
        cmComCabecInclui.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pcod_tipolanca", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pdtproducao", SqlDbType.Date)
        cmComCabecInclui.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("padicional", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("piof", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pcod_dc", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pqtd_comissao", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmComCabecInclui.Parameters.Add("ptipo_data", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        cmComCabecInclui.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmRetornaChave As New SqlClient.SqlCommand
        cmRetornaChave.Connection = cn
        ' The new header's codigo is read back as the highest codigo in com_cabec. This query must
        ' therefore run right after each header insert and on the migration transaction; any other
        ' insert into com_cabec in between would change which key is returned.
        cmRetornaChave.CommandText = "select top 1 codigo from com_cabec order by codigo desc"

        Dim cmComCabecAlterValor As New SqlClient.SqlCommand
        cmComCabecAlterValor.Connection = cn
        cmComCabecAlterValor.CommandText = "update com_cabec set valorcomissao=@pvalorcomissao where codigo=@pcodigo"
        cmComCabecAlterValor.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cmComCabecAlterValor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmComParcelaInclui As New SqlClient.SqlCommand
        cmComParcelaInclui.Connection = cn
        cmComParcelaInclui.CommandText = "insert into com_parcelas (cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,dtrecebe,vlrecebe,automatica,dtmovimento) values (@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pdtrecebe,@pvlrecebe,@pautomatica,@pdtmovimento)"
        cmComParcelaInclui.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmComParcelaInclui.Parameters.Add("pcod_status", SqlDbType.Int)
        cmComParcelaInclui.Parameters.Add("pnparcela", SqlDbType.Int)
        cmComParcelaInclui.Parameters.Add("pdtprevista", SqlDbType.Date)
        cmComParcelaInclui.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmComParcelaInclui.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmComParcelaInclui.Parameters.Add("pdtrecebe", SqlDbType.Date)
        cmComParcelaInclui.Parameters.Add("pvlrecebe", SqlDbType.Decimal)
        cmComParcelaInclui.Parameters.Add("pautomatica", SqlDbType.Bit)
        cmComParcelaInclui.Parameters.Add("pdtmovimento", SqlDbType.Date)

        Dim cmRetornaChaveParcela = New SqlClient.SqlCommand
        cmRetornaChaveParcela.Connection = cn
        ' Same rule for com_parcelas: the key of the instalment just inserted is taken as the
        ' highest codigo, so it has to be read before any other com_parcelas insert.
        cmRetornaChaveParcela.CommandText = "select top 1 codigo from com_parcelas order by codigo desc"

        Dim cmComRateioInclui As New SqlClient.SqlCommand
        cmComRateioInclui.Connection = cn
        cmComRateioInclui.CommandText = "insert into com_rateio (cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec,vlrecebido) values (@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec,@pvlrecebido)"
        cmComRateioInclui.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmComRateioInclui.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmComRateioInclui.Parameters.Add("prateio", SqlDbType.Decimal)
        cmComRateioInclui.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmComRateioInclui.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmComRateioInclui.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmComRateioInclui.Parameters.Add("pvlrecebido", SqlDbType.Decimal)

        Dim cmSegParcelaInclui As New SqlClient.SqlCommand
        cmSegParcelaInclui.Connection = cn
        cmSegParcelaInclui.CommandText = "insert into seg_parcelas (cod_proposta,cod_cabec,cod_status,cod_formapagto,cod_banco,cod_bandeira,cod_pessoa,nparcela,dtvencimento,valor,agencia,conta,cpfcnpj,ncartao,validade,obscartao,dtpagamento) values (@pcod_proposta,@pcod_cabec,@pcod_status,@pcod_formapagto,@pcod_banco,@pcod_bandeira,@pcod_pessoa,@pnparcela,@pdtvencimento,@pvalor,@pagencia,@pconta,@pcpfcnpj,@pncartao,@pvalidade,@pobscartao,@pdtpagamento)"
        cmSegParcelaInclui.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_status", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_banco", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pnparcela", SqlDbType.Int)
        cmSegParcelaInclui.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmSegParcelaInclui.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmSegParcelaInclui.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pconta", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pncartao", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pobscartao", SqlDbType.VarChar)
        cmSegParcelaInclui.Parameters.Add("pdtpagamento", SqlDbType.Date)

        Dim cmExtratoProdutor As New SqlClient.SqlCommand
        cmExtratoProdutor.Connection = cn
        cmExtratoProdutor.CommandText = "insert into com_extrato (descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo,cod_origem) values (@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo,@pcod_origem)"
        cmExtratoProdutor.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmExtratoProdutor.Parameters.Add("pdata", SqlDbType.Date)
        cmExtratoProdutor.Parameters.Add("phora", SqlDbType.VarChar)
        cmExtratoProdutor.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmExtratoProdutor.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmExtratoProdutor.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmExtratoProdutor.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmExtratoProdutor.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmExtratoProdutor.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmExtratoProdutor.Parameters.Add("pcod_origem", SqlDbType.Int)

        Dim cmComPagProdutor As New SqlClient.SqlCommand
        cmComPagProdutor.Connection = cn
        cmComPagProdutor.CommandText = "insert into com_pagprodutor (codigo,data,hora,cod_produtor,cod_usuario,valor,descricao,ativo) values (@pcodigo,@pdata,@phora,@pcod_produtor,@pcod_usuario,@pvalor,@pdescricao,@pativo)"
        cmComPagProdutor.Parameters.Add("pcodigo", SqlDbType.Int)
        cmComPagProdutor.Parameters.Add("pdata", SqlDbType.Date)
        cmComPagProdutor.Parameters.Add("phora", SqlDbType.VarChar)
        cmComPagProdutor.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmComPagProdutor.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmComPagProdutor.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmComPagProdutor.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmComPagProdutor.Parameters.Add("pativo", SqlDbType.Bit)

        Dim cmSegPropostaCancela As New SqlClient.SqlCommand
        cmSegPropostaCancela.Connection = cn
        cmSegPropostaCancela.CommandText = "update seg_proposta set sem_movimento=1 where chave=@pchave"
        cmSegPropostaCancela.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmComParcelaAuto As New SqlClient.SqlCommand
        cmComParcelaAuto.Connection = cn
        cmComParcelaAuto.CommandText = "update com_parcelas set automatica=1 where codigo=@pcodigo"
        cmComParcelaAuto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmAlteraComissaoTrabalha As New SqlClient.SqlCommand
        cmAlteraComissaoTrabalha.Connection = cn
        cmAlteraComissaoTrabalha.CommandText = "update com_cabec set comissaotrab=@pcomissaotrab where codigo=@pcodigo"
        cmAlteraComissaoTrabalha.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cmAlteraComissaoTrabalha.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmImpostosInclui As New SqlClient.SqlCommand
        cmImpostosInclui.Connection = cn
        cmImpostosInclui.CommandText = "insert into impostos (data,cod_seguradora,bruto,ir,iss,inss,debito,credito) values (@pdata,@pcod_seguradora,@pbruto,@pir,@piss,@pinss,@pdebito,@pcredito)"
        cmImpostosInclui.Parameters.Add("pdata", SqlDbType.Date)
        cmImpostosInclui.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmImpostosInclui.Parameters.Add("pbruto", SqlDbType.Decimal)
        cmImpostosInclui.Parameters.Add("pir", SqlDbType.Decimal)
        cmImpostosInclui.Parameters.Add("piss", SqlDbType.Decimal)
        cmImpostosInclui.Parameters.Add("pinss", SqlDbType.Decimal)
        cmImpostosInclui.Parameters.Add("pdebito", SqlDbType.Decimal)
        cmImpostosInclui.Parameters.Add("pcredito", SqlDbType.Decimal)


        ' Working copy of one header's producer split: producer, percentage and, only for matched
        ' invoice instalments, porcentagemgrade.
        Dim dtComRateio As New DataTable
        dtComRateio.Columns.Add("cod_produtor", GetType(Integer))
        dtComRateio.Columns.Add("rateio", GetType(Decimal))
        dtComRateio.Columns.Add("grade", GetType(Single))

        Dim tnMigrar As SqlClient.SqlTransaction

        Try

            ' If the connection or transaction cannot be started, nothing has been written yet.
            ' The error is shown here and also returned.
            abrir_cnSQL(cn)
            tnMigrar = cn.BeginTransaction

            ' SqlClient rejects a command on a connection with an open local transaction unless
            ' its Transaction is set. Every command used below is enlisted here, including the two
            ' that only run SET statements.
            cmComCabec.Transaction = tnMigrar
            cmComParcela.Transaction = tnMigrar
            cmComCabecInclui.Transaction = tnMigrar
            cmRetornaChave.Transaction = tnMigrar
            cmComCabecAlterValor.Transaction = tnMigrar
            cmComParcelaInclui.Transaction = tnMigrar
            cmRetornaChaveParcela.Transaction = tnMigrar
            cmComRateioInclui.Transaction = tnMigrar
            cmSegParcelaInclui.Transaction = tnMigrar
            cmExtratoProdutor.Transaction = tnMigrar
            cmComPagProdutor.Transaction = tnMigrar
            cmSegPropostaCancela.Transaction = tnMigrar
            cmComParcelaAuto.Transaction = tnMigrar
            cmAlteraComissaoTrabalha.Transaction = tnMigrar
            cmImpostosInclui.Transaction = tnMigrar

        Catch ex As Exception

            fechar_cn(cn)
            erro_comum(Err.Description)
            Return Err.Description

        End Try

        Dim wc_descrerro As String = ""

        Dim wn_cod_cabec As Integer
        Dim wn_cod_parcela As Integer
        Dim wn_indicecom_rateio As Integer
        Dim wn_valorcomissao As Decimal
        Dim wn_indicecom_parcelas As Integer
        Dim wn_indicecom_extra As Integer
        Dim wn_rateio_grade As Single
        Dim wn_vlrateio As Decimal
        Dim wn_indiceextrato As Integer
        Dim wn_indicesegparcelas As Integer

        ' The three child cursors (wn_indicecom_rateio, wn_indicecom_parcelas and
        ' wn_indicesegparcelas) are never reset inside the proposal loop. Each inner loop resumes
        ' where the previous proposal left it and stops at the first row with a larger
        ' chaveproposta. This only works because seg_proposta, com_rateio, com_parcelas and
        ' seg_parcelas are all loaded ordered by chaveproposta in Load. For example, with
        ' proposals 10 and 11 and com_parcelas keys 10, 10, 11, 12, proposal 10 reads rows 0 and 1
        ' and stops on row 2, and proposal 11 starts there. wn_indicesegparcelas starts at 0 as an
        ' Integer default.
        wn_cod_cabec = 0
        wn_indicecom_parcelas = 0
        wn_indicecom_rateio = 0
        wn_indicecom_extra = 0

        Try

            For wn_indiceproposta As Integer = 0 To ds.Tables.Item("seg_proposta").Rows.Count - 1

                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                With ds.Tables.Item("seg_proposta").Rows(wn_indiceproposta)

                    ' tipomovimento 0 and 4 produce nothing at all. 3 only flags the already
                    ' migrated proposal with sem_movimento=1. 1 becomes cod_dc 1, and every other
                    ' value becomes cod_dc 2.
                    If .Item("tipomovimento") <> 0 And
                       .Item("tipomovimento") <> 4 Then

                        If .Item("tipomovimento") = 3 Then
                            cmSegPropostaCancela.Parameters("pchave").Value = .Item("chaveproposta")
                            cmSegPropostaCancela.ExecuteNonQuery()
                            Continue For
                        End If

                        'inclusão de transação
                        cmComCabecInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                        ' cod_tipolanca records where each header came from: 1 for proposals here,
                        ' 2 for extra instalments, 4 for com_extra entries, 3 for invoices matched
                        ' to a commission instalment and 5 for invoices without one.
                        cmComCabecInclui.Parameters("pcod_tipolanca").Value = 1
                        cmComCabecInclui.Parameters("pqtd_parcelas").Value = .Item("qtdparcseguro")
                        cmComCabecInclui.Parameters("pdtproducao").Value = dtValida(.Item("dtparccomissao"))
                        cmComCabecInclui.Parameters("ppremioliquido").Value = .Item("premioliquido")
                        cmComCabecInclui.Parameters("pcustoapolice").Value = .Item("ca")
                        cmComCabecInclui.Parameters("padicional").Value = .Item("adicional")
                        cmComCabecInclui.Parameters("piof").Value = .Item("iof")
                        cmComCabecInclui.Parameters("pimpostoretido").Value = .Item("impostoretido")
                        cmComCabecInclui.Parameters("pparcelacalculo").Value = .Item("premioliquido")
                        cmComCabecInclui.Parameters("pcomissaotrab").Value = .Item("comissaotrab")
                        If .Item("tipomovimento") = 1 Then
                            cmComCabecInclui.Parameters("pcod_dc").Value = 1
                        Else
                            cmComCabecInclui.Parameters("pcod_dc").Value = 2
                        End If
                        cmComCabecInclui.Parameters("pqtd_comissao").Value = .Item("qtdparccomissao")
                        ' Written as 0 and replaced after the instalment loop by the sum of the
                        ' rounded instalment values, which is only known once the instalments are
                        ' inserted.
                        cmComCabecInclui.Parameters("pvalorcomissao").Value = 0
                        cmComCabecInclui.Parameters("pcomissaobruta").Value = .Item("comissaotrab")
                        cmComCabecInclui.Parameters("pdesconto").Value = .Item("desccorretor")
                        cmComCabecInclui.Parameters("ptipo_data").Value = .Item("tipovencimento")
                        cmComCabecInclui.Parameters("ptipo_segunda").Value = verifica_tipo_segunda(.Item("chaveproposta"), .Item("tipovencimento"))
                        cmComCabecInclui.Parameters("pobs").Value = ""

                        ' wc_descrerro is set before each statement so that, on failure, the
                        ' returned message names the step and the key of the record being written.
                        wc_descrerro = "cmComCabec - Parte 1 - Proposta: " & .Item("chaveproposta").ToString

                        cmComCabecInclui.ExecuteNonQuery()
                        wc_descrerro = "cmCodigoCabec  - Parte 1"
                        wn_cod_cabec = cmRetornaChave.ExecuteScalar()

                        ' The proposal's split is collected once and applied to every instalment
                        ' of the proposal. A proposal with no com_rateio rows gets instalments
                        ' without any split rows.
                        dtComRateio.Rows.Clear()
                        ' Rows belonging to proposals skipped above (tipomovimento 0, 3 or 4) have
                        ' a smaller key than the current proposal. They match neither test, so the
                        ' cursor simply passes over them.
                        For wn_indicecom_rateio = wn_indicecom_rateio To ds.Tables.Item("com_rateio").Rows.Count - 1
                            If .Item("chaveproposta") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chaveproposta") Then
                                dtComRateio.Rows.Add()
                                dtComRateio.Rows(dtComRateio.Rows.Count - 1)("cod_produtor") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("codprod")
                                dtComRateio.Rows(dtComRateio.Rows.Count - 1)("rateio") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("porcentagem")
                            Else
                                ' Exit For leaves the cursor on the first row with a larger key,
                                ' so that row is read again as the start for the following
                                ' proposal rather than lost.
                                If ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chaveproposta") > .Item("chaveproposta") Then Exit For
                            End If
                        Next wn_indicecom_rateio

                        wn_valorcomissao = 0.0
                        For wn_indicecom_parcelas = wn_indicecom_parcelas To ds.Tables.Item("com_parcelas").Rows.Count - 1
                            If .Item("chaveproposta") = ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("chaveproposta") Then
                                ' Instalments with a null parcelaextra are skipped here and also
                                ' in the extra-instalment pass below. Instalments marked "S" are
                                ' written in that pass instead, each under its own header.
                                If IsDBNull(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("parcelaextra")) Then
                                Else
                                    If ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("parcelaextra") <> "S" Then
                                        'incluir parcela
                                        cmComParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                        ' Legacy status 0, 1 and 2 become cod_status 1, 2 and 3.
                                        ' Status 0 stores no receipt. Status 1 takes the receipt
                                        ' date and value from dtrecebimento and vlrecebido. Status
                                        ' 2 uses the due date as both receipt and movement date,
                                        ' with no value.
                                        cmComParcelaInclui.Parameters("pcod_status").Value = ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("status") + 1
                                        cmComParcelaInclui.Parameters("pnparcela").Value = ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("nparcela")
                                        cmComParcelaInclui.Parameters("pdtprevista").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("data"))
                                        ' Math.Round with two digits sends a midpoint to the even
                                        ' neighbour by default, so 10.125 is stored as 10.12, not
                                        ' 10.13.
                                        cmComParcelaInclui.Parameters("pvlprevisto").Value = Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("valor"), 2)
                                        cmComParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")

                                        Select Case ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("status")
                                            Case 0
                                                cmComParcelaInclui.Parameters("pdtrecebe").Value = DBNull.Value
                                                cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                                cmComParcelaInclui.Parameters("pdtmovimento").Value = DBNull.Value
                                            Case 1
                                                cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("dtrecebimento"))
                                                cmComParcelaInclui.Parameters("pvlrecebe").Value = Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("vlrecebido"), 2)
                                                cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("dtrecebimento"))
                                            Case 2
                                                cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("data"))
                                                cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                                cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("data"))
                                        End Select
                                        cmComParcelaInclui.Parameters("pautomatica").Value = False

                                        wc_descrerro = "cmComParcelas - Parte 1 - Proposta: " & .Item("chaveproposta").ToString
                                        cmComParcelaInclui.ExecuteNonQuery()

                                        wn_valorcomissao = wn_valorcomissao + Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("valor"), 2)

                                        wc_descrerro = "cmCodigoCabec - Parte 1"
                                        wn_cod_parcela = cmRetornaChaveParcela.ExecuteScalar()

                                        'rateio
                                        For wn_indicerateio As Integer = 0 To dtComRateio.Rows.Count - 1
                                            cmComRateioInclui.Parameters("pcod_parcela").Value = wn_cod_parcela
                                            cmComRateioInclui.Parameters("pcod_produtor").Value = dtComRateio.Rows(wn_indicerateio).Item("cod_produtor")
                                            cmComRateioInclui.Parameters("prateio").Value = dtComRateio.Rows(wn_indicerateio).Item("rateio")
                                            ' Each producer's share is the instalment value times
                                            ' its percentage, rounded per producer. Because shares
                                            ' are rounded independently, they need not add up to
                                            ' the instalment: 10.00 split 33.33 / 33.33 / 33.34
                                            ' gives 3.33 three times, 9.99 in total.
                                            wn_vlrateio = ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("valor") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                            wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                            cmComRateioInclui.Parameters("pvlprevisto").Value = wn_vlrateio
                                            cmComRateioInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                            cmComRateioInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                            ' Only a received instalment (status 1) gets a
                                            ' received share; for status 0 and 2 it is NULL.
                                            If ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("status") = 1 Then
                                                wn_vlrateio = ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("vlrecebido") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                                wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                                cmComRateioInclui.Parameters("pvlrecebido").Value = wn_vlrateio
                                            Else
                                                cmComRateioInclui.Parameters("pvlrecebido").Value = DBNull.Value
                                            End If

                                            wc_descrerro = "cmComRateio - Parte 1 - Proposta: " & .Item("chaveproposta").ToString
                                            cmComRateioInclui.ExecuteNonQuery()

                                        Next wn_indicerateio

                                    End If
                                End If
                            Else
                                If ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas).Item("chaveproposta") > .Item("chaveproposta") Then Exit For
                            End If
                        Next wn_indicecom_parcelas

                        'alterar valorcomissao do com_cabec
                        cmComCabecAlterValor.Parameters("pvalorcomissao").Value = wn_valorcomissao
                        cmComCabecAlterValor.Parameters("pcodigo").Value = wn_cod_cabec

                        wc_descrerro = "cmComCabecValorComissao - Parte 1 - Proposta: " & .Item("chaveproposta").ToString
                        cmComCabecAlterValor.ExecuteNonQuery()

                        'incluir seg_parcelas
                        For wn_indicesegparcelas = wn_indicesegparcelas To ds.Tables.Item("seg_parcelas").Rows.Count - 1
                            If .Item("chaveproposta") = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("chaveproposta") Then
                                cmSegParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                cmSegParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                ' A null legacy status is treated as 0, giving cod_status 1.
                                If IsDBNull(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("status")) Then
                                    cmSegParcelaInclui.Parameters("pcod_status").Value = 1
                                Else
                                    cmSegParcelaInclui.Parameters("pcod_status").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("status") + 1
                                End If
                                ' Payment forms 1 to 5 are kept as they are; 6 becomes 7, 7
                                ' becomes 3, and anything else becomes 7. Rows reset by
                                ' eliminar_erros_segflex arrive here with formapag 3, which is
                                ' kept, and codbanco 0, which becomes NULL below.
                                If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("formapag") >= 1 And
                                   ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("formapag") <= 5 Then
                                    cmSegParcelaInclui.Parameters("pcod_formapagto").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("formapag")
                                Else
                                    Select Case ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("formapag")
                                        Case 6
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 7
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 3
                                        Case Else
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                    End Select
                                End If
                                ' A zero bank or card-brand code is sent as NULL.
                                cmSegParcelaInclui.Parameters("pcod_banco").Value = IIf(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("codbanco") = 0, DBNull.Value, ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("codbanco"))
                                cmSegParcelaInclui.Parameters("pcod_bandeira").Value = IIf(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("codbandeira") = 0, DBNull.Value, ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("codbandeira"))
                                ' Person type "F" and a null value both give 1; every other value
                                ' gives 2.
                                If IsDBNull(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("pessoa")) Then
                                    cmSegParcelaInclui.Parameters("pcod_pessoa").Value = 1
                                Else
                                    cmSegParcelaInclui.Parameters("pcod_pessoa").Value = IIf(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("pessoa") = "F", 1, 2)
                                End If
                                cmSegParcelaInclui.Parameters("pnparcela").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("nparcela")
                                cmSegParcelaInclui.Parameters("pdtvencimento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("vencimento"))
                                cmSegParcelaInclui.Parameters("pvalor").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("valor")
                                cmSegParcelaInclui.Parameters("pagencia").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("agencia"))
                                cmSegParcelaInclui.Parameters("pconta").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("conta"))
                                cmSegParcelaInclui.Parameters("pcpfcnpj").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("cpfcnpj"))
                                cmSegParcelaInclui.Parameters("pncartao").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("ncartao"))
                                cmSegParcelaInclui.Parameters("pvalidade").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("validadecartao"))
                                cmSegParcelaInclui.Parameters("pobscartao").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("obscartao"))
                                cmSegParcelaInclui.Parameters("pdtpagamento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("dtpagamento"))

                                wc_descrerro = "cmSegParcelas - Parte 1 - Proposta: " & .Item("chaveproposta").ToString
                                cmSegParcelaInclui.ExecuteNonQuery()
                            Else
                                If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegparcelas).Item("chaveproposta") > .Item("chaveproposta") Then Exit For
                            End If
                        Next wn_indicesegparcelas

                    End If

                End With
            Next wn_indiceproposta

            'parcelas extras
            For wn_indicecom_parcelas = 0 To ds.Tables.Item("com_parcelas").Rows.Count - 1
                With ds.Tables.Item("com_parcelas").Rows(wn_indicecom_parcelas)
                    ProgressBarControl1.PerformStep()
                    ProgressBarControl1.Update()
                    If IsDBNull(.Item("parcelaextra")) Then
                    Else
                        If .Item("parcelaextra") = "S" Then

                            'inclusão de transação
                            cmComCabecInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                            cmComCabecInclui.Parameters("pcod_tipolanca").Value = 2
                            cmComCabecInclui.Parameters("pqtd_parcelas").Value = 0
                            cmComCabecInclui.Parameters("pdtproducao").Value = dtValida(.Item("data"))
                            cmComCabecInclui.Parameters("ppremioliquido").Value = 0
                            cmComCabecInclui.Parameters("pcustoapolice").Value = 0
                            cmComCabecInclui.Parameters("padicional").Value = 0
                            cmComCabecInclui.Parameters("piof").Value = 0
                            ' Taken from the parent proposal by a linear search; 0 when the
                            ' proposal is not in seg_proposta.
                            cmComCabecInclui.Parameters("pimpostoretido").Value = retorna_imposto_retido(.Item("chaveproposta"))
                            cmComCabecInclui.Parameters("pparcelacalculo").Value = 0
                            cmComCabecInclui.Parameters("pcomissaotrab").Value = 0
                            cmComCabecInclui.Parameters("pcod_dc").Value = 1
                            cmComCabecInclui.Parameters("pqtd_comissao").Value = 1
                            cmComCabecInclui.Parameters("pvalorcomissao").Value = 0
                            cmComCabecInclui.Parameters("pcomissaobruta").Value = .Item("valor")
                            cmComCabecInclui.Parameters("pdesconto").Value = 0
                            cmComCabecInclui.Parameters("ptipo_data").Value = 1
                            cmComCabecInclui.Parameters("ptipo_segunda").Value = 1
                            cmComCabecInclui.Parameters("pobs").Value = .Item("refextra")

                            wc_descrerro = "cmComCabec - Parte 2 - Proposta: " & .Item("chaveproposta").ToString

                            cmComCabecInclui.ExecuteNonQuery()

                            wc_descrerro = "cmCodigoCabec - Parte 2"
                            wn_cod_cabec = cmRetornaChave.ExecuteScalar()

                            'insert rateio extra
                            dtComRateio.Rows.Clear()
                            ' When rateioigual or codprodextra is null, or rateioigual is "N",
                            ' codprodextra gets 100% of the extra instalment. Otherwise the
                            ' proposal's own com_rateio rows are copied. With a null codprodextra,
                            ' the single split row carries a null producer.
                            If IsDBNull(.Item("rateioigual")) Or IsDBNull(.Item("codprodextra")) Then
                                dtComRateio.Rows.Add()
                                dtComRateio.Rows(dtComRateio.Rows.Count - 1)("cod_produtor") = .Item("codprodextra")
                                dtComRateio.Rows(dtComRateio.Rows.Count - 1)("rateio") = 100
                            Else
                                If .Item("rateioigual") = "N" Then
                                    dtComRateio.Rows.Add()
                                    dtComRateio.Rows(dtComRateio.Rows.Count - 1)("cod_produtor") = .Item("codprodextra")
                                    dtComRateio.Rows(dtComRateio.Rows.Count - 1)("rateio") = 100
                                Else
                                    ' This search restarts at row 0 for each extra instalment and
                                    ' stops once the proposal's key is passed, again relying on
                                    ' com_rateio being ordered by chaveproposta.
                                    For wn_indicecom_rateio = 0 To ds.Tables.Item("com_rateio").Rows.Count - 1
                                        If .Item("chaveproposta") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chaveproposta") Then
                                            dtComRateio.Rows.Add()
                                            dtComRateio.Rows(dtComRateio.Rows.Count - 1)("cod_produtor") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("codprod")
                                            dtComRateio.Rows(dtComRateio.Rows.Count - 1)("rateio") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("porcentagem")
                                        Else
                                            If ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chaveproposta") > .Item("chaveproposta") Then Exit For
                                        End If
                                    Next wn_indicecom_rateio
                                End If
                            End If
                            'incluir parcela
                            cmComParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                            cmComParcelaInclui.Parameters("pcod_status").Value = .Item("status") + 1
                            cmComParcelaInclui.Parameters("pnparcela").Value = .Item("nparcela")
                            cmComParcelaInclui.Parameters("pdtprevista").Value = dtValida(.Item("data"))
                            cmComParcelaInclui.Parameters("pvlprevisto").Value = Math.Round(.Item("valor"), 2)
                            cmComParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")

                            Select Case .Item("status")
                                Case 0
                                    cmComParcelaInclui.Parameters("pdtrecebe").Value = DBNull.Value
                                    cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                    cmComParcelaInclui.Parameters("pdtmovimento").Value = DBNull.Value
                                Case 1
                                    cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(.Item("dtrecebimento"))
                                    cmComParcelaInclui.Parameters("pvlrecebe").Value = Math.Round(.Item("vlrecebido"), 2)
                                    cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(.Item("dtrecebimento"))
                                Case 2
                                    cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(.Item("data"))
                                    cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                    cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(.Item("data"))
                            End Select
                            cmComParcelaInclui.Parameters("pautomatica").Value = False

                            wc_descrerro = "cmComParcelas - Parte 2 - Proposta: " & .Item("chaveproposta").ToString
                            cmComParcelaInclui.ExecuteNonQuery()

                            wc_descrerro = "cmCodigoCabec - Parte 2"
                            wn_cod_parcela = cmRetornaChaveParcela.ExecuteScalar()

                            'rateio
                            For wn_indicerateio As Integer = 0 To dtComRateio.Rows.Count - 1
                                cmComRateioInclui.Parameters("pcod_parcela").Value = wn_cod_parcela
                                cmComRateioInclui.Parameters("pcod_produtor").Value = dtComRateio.Rows(wn_indicerateio).Item("cod_produtor")
                                cmComRateioInclui.Parameters("prateio").Value = dtComRateio.Rows(wn_indicerateio).Item("rateio")
                                wn_vlrateio = .Item("valor") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                cmComRateioInclui.Parameters("pvlprevisto").Value = wn_vlrateio
                                cmComRateioInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                cmComRateioInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                If .Item("status") = 1 Then
                                    wn_vlrateio = .Item("vlrecebido") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                    wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                    cmComRateioInclui.Parameters("pvlrecebido").Value = wn_vlrateio
                                Else
                                    cmComRateioInclui.Parameters("pvlrecebido").Value = DBNull.Value
                                End If

                                wc_descrerro = "cmComRateio - Parte 2 - Proposta: " & .Item("chaveproposta").ToString
                                cmComRateioInclui.ExecuteNonQuery()

                            Next wn_indicerateio

                        End If
                    End If
                End With
            Next wn_indicecom_parcelas

            'lancamentos extras
            For wn_indicecom_extra = 0 To ds.Tables.Item("com_extra").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                With ds.Tables.Item("com_extra").Rows(wn_indicecom_extra)

                    'inclusão de transação
                    cmComCabecInclui.Parameters("pcod_proposta").Value = DBNull.Value
                    cmComCabecInclui.Parameters("pcod_tipolanca").Value = 4
                    cmComCabecInclui.Parameters("pqtd_parcelas").Value = 0
                    cmComCabecInclui.Parameters("pdtproducao").Value = dtValida(.Item("data"))
                    cmComCabecInclui.Parameters("ppremioliquido").Value = 0
                    cmComCabecInclui.Parameters("pcustoapolice").Value = 0
                    cmComCabecInclui.Parameters("padicional").Value = 0
                    cmComCabecInclui.Parameters("piof").Value = 0
                    cmComCabecInclui.Parameters("pimpostoretido").Value = 0
                    cmComCabecInclui.Parameters("pparcelacalculo").Value = 0
                    cmComCabecInclui.Parameters("pcomissaotrab").Value = 0
                    cmComCabecInclui.Parameters("pcod_dc").Value = 1
                    cmComCabecInclui.Parameters("pqtd_comissao").Value = 1
                    cmComCabecInclui.Parameters("pvalorcomissao").Value = 0
                    cmComCabecInclui.Parameters("pcomissaobruta").Value = .Item("valor")
                    cmComCabecInclui.Parameters("pdesconto").Value = 0
                    cmComCabecInclui.Parameters("ptipo_data").Value = 1
                    cmComCabecInclui.Parameters("ptipo_segunda").Value = 1
                    cmComCabecInclui.Parameters("pobs").Value = .Item("referente")

                    wc_descrerro = "cmComCabec - Parte 3 - ChaveExtra: " & .Item("chaveextra").ToString
                    cmComCabecInclui.ExecuteNonQuery()

                    wc_descrerro = "cmCodigoCabec - Parte 3"
                    wn_cod_cabec = cmRetornaChave.ExecuteScalar()

                    'incluir parcela
                    cmComParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                    cmComParcelaInclui.Parameters("pcod_status").Value = .Item("status") + 1
                    cmComParcelaInclui.Parameters("pnparcela").Value = .Item("nparcela")
                    cmComParcelaInclui.Parameters("pdtprevista").Value = dtValida(.Item("data"))
                    cmComParcelaInclui.Parameters("pvlprevisto").Value = Math.Round(.Item("valor"), 2)
                    cmComParcelaInclui.Parameters("pcod_proposta").Value = DBNull.Value

                    Select Case .Item("status")
                        Case 0
                            cmComParcelaInclui.Parameters("pdtrecebe").Value = DBNull.Value
                            cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                            cmComParcelaInclui.Parameters("pdtmovimento").Value = DBNull.Value
                        Case 1
                            cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(.Item("dtrecebimento"))
                            cmComParcelaInclui.Parameters("pvlrecebe").Value = Math.Round(.Item("vlrecebido"), 2)
                            cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(.Item("dtrecebimento"))
                        Case 2
                            cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(.Item("data"))
                            cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                            cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(.Item("data"))
                    End Select
                    cmComParcelaInclui.Parameters("pautomatica").Value = False

                    wc_descrerro = "cmComParcelas - Parte 3 - ChaveExtra: " & .Item("chaveextra").ToString
                    cmComParcelaInclui.ExecuteNonQuery()

                    wc_descrerro = "cmCodigoCabec - Parte 3"
                    wn_cod_parcela = cmRetornaChaveParcela.ExecuteScalar()

                    cmComRateioInclui.Parameters("pcod_parcela").Value = wn_cod_parcela
                    cmComRateioInclui.Parameters("pcod_produtor").Value = .Item("codprod")
                    cmComRateioInclui.Parameters("prateio").Value = 100
                    cmComRateioInclui.Parameters("pvlprevisto").Value = Math.Round(.Item("valor"), 2)
                    cmComRateioInclui.Parameters("pcod_proposta").Value = DBNull.Value
                    cmComRateioInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                    If .Item("status") = 1 Then
                        cmComRateioInclui.Parameters("pvlrecebido").Value = Math.Round(.Item("vlrecebido"), 2)
                    Else
                        cmComRateioInclui.Parameters("pvlrecebido").Value = DBNull.Value
                    End If

                    wc_descrerro = "cmComRateio - Parte 3 - ChaveExtra: " & .Item("chaveextra").ToString
                    cmComRateioInclui.ExecuteNonQuery()

                End With
            Next wn_indicecom_extra

            ' For each invoice, every seg_parcelas row of the same proposal with the same non-zero
            ' chavefatura gets its own header, commission instalment, split and seg_parcelas row.
            ' These are full scans, not cursors, so faturas needs no ordering.
            For wn_indicefatura As Integer = 0 To ds.Tables.Item("faturas").Rows.Count - 1

                ' Locals declared inside a VB loop body keep their value from one iteration to the
                ' next, which is why both are reset explicitly below.
                Dim wn_formapag As Integer
                Dim wn_chaveparcelaseg As Integer
                Dim wn_codparcelacom As Integer

                With ds.Tables.Item("faturas").Rows(wn_indicefatura)

                    ProgressBarControl1.PerformStep()
                    ProgressBarControl1.Update()

                    wn_chaveparcelaseg = -1
                    For wn_indicesegpar As Integer = 0 To ds.Tables.Item("seg_parcelas").Rows.Count - 1
                        If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("chaveproposta") = .Item("chaveproposta") Then
                            If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("chavefatura") = .Item("chavefatura") And
                               ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("chavefatura") <> 0 Then
                                wn_codparcelacom = -1
                                ' A matching commission instalment must agree on chaveproposta,
                                ' chavefatura and nparcela, and instalments with chavefatura 0
                                ' never match. The first match wins.
                                For wn_indicecompar As Integer = 0 To ds.Tables.Item("com_parcelas").Rows.Count - 1
                                    If ds.Tables.Item("com_parcelas").Rows(wn_indicecompar).Item("chavefatura") <> 0 Then
                                        If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("chaveproposta") = ds.Tables.Item("com_parcelas").Rows(wn_indicecompar).Item("chaveproposta") Then
                                            If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("chavefatura") = ds.Tables.Item("com_parcelas").Rows(wn_indicecompar).Item("chavefatura") Then
                                                If ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("nparcela") = ds.Tables.Item("com_parcelas").Rows(wn_indicecompar).Item("nparcela") Then
                                                    wn_codparcelacom = wn_indicecompar
                                                    Exit For
                                                End If
                                            End If
                                        End If
                                    End If
                                Next wn_indicecompar

                                ' With no matching commission instalment, this writes a type 5
                                ' header with zeroed amounts, one received instalment of value 0
                                ' and a 100% split to wn_produtorcorretora. The seg_parcelas row
                                ' written below then has a header to reference.
                                If wn_codparcelacom = -1 Then
                                    'INCLUSAO DE PARCELA NÃO EXISTENTE
                                    'parcela de cabec
                                    cmComCabecInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmComCabecInclui.Parameters("pcod_tipolanca").Value = 5
                                    cmComCabecInclui.Parameters("pqtd_parcelas").Value = 1
                                    cmComCabecInclui.Parameters("pdtproducao").Value = dtValida(.Item("dtlancamento"))
                                    cmComCabecInclui.Parameters("ppremioliquido").Value = 0
                                    cmComCabecInclui.Parameters("pcustoapolice").Value = 0
                                    cmComCabecInclui.Parameters("padicional").Value = 0
                                    cmComCabecInclui.Parameters("piof").Value = 0
                                    cmComCabecInclui.Parameters("pimpostoretido").Value = 0
                                    cmComCabecInclui.Parameters("pparcelacalculo").Value = 0
                                    cmComCabecInclui.Parameters("pcomissaotrab").Value = 0
                                    cmComCabecInclui.Parameters("pcod_dc").Value = 1
                                    cmComCabecInclui.Parameters("pqtd_comissao").Value = 0
                                    cmComCabecInclui.Parameters("pvalorcomissao").Value = 0
                                    cmComCabecInclui.Parameters("pcomissaobruta").Value = 0
                                    cmComCabecInclui.Parameters("pdesconto").Value = 0
                                    cmComCabecInclui.Parameters("ptipo_data").Value = 1
                                    cmComCabecInclui.Parameters("ptipo_segunda").Value = 1
                                    cmComCabecInclui.Parameters("pobs").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("ntitulo"))

                                    wc_descrerro = "cmComCabec - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmComCabecInclui.ExecuteNonQuery()

                                    wc_descrerro = "cmCodigoCabec - Parte 41"
                                    wn_cod_cabec = cmRetornaChave.ExecuteScalar()

                                    'parcela de parcelas
                                    cmComParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                    ' cod_status 2 is the code that legacy status 1 (received)
                                    ' maps to elsewhere in this method.
                                    cmComParcelaInclui.Parameters("pcod_status").Value = 2
                                    cmComParcelaInclui.Parameters("pnparcela").Value = 1
                                    cmComParcelaInclui.Parameters("pdtprevista").Value = dtValida(.Item("dtlancamento"))
                                    cmComParcelaInclui.Parameters("pvlprevisto").Value = 0
                                    cmComParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(.Item("dtlancamento"))
                                    cmComParcelaInclui.Parameters("pvlrecebe").Value = 0
                                    cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(.Item("dtlancamento"))
                                    cmComParcelaInclui.Parameters("pautomatica").Value = False

                                    wc_descrerro = "cmComParcelas - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmComParcelaInclui.ExecuteNonQuery()

                                    wc_descrerro = "cmCodigoCabec - Parte 42"
                                    wn_cod_parcela = cmRetornaChaveParcela.ExecuteScalar()

                                    'rateio parcela
                                    cmComRateioInclui.Parameters("pcod_parcela").Value = wn_cod_parcela
                                    cmComRateioInclui.Parameters("pcod_produtor").Value = wn_produtorcorretora
                                    cmComRateioInclui.Parameters("prateio").Value = 100
                                    cmComRateioInclui.Parameters("pvlprevisto").Value = 0
                                    cmComRateioInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmComRateioInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                    cmComRateioInclui.Parameters("pvlrecebido").Value = 0

                                    wc_descrerro = "cmComRateio - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmComRateioInclui.ExecuteNonQuery()

                                    ' Unlike the proposal pass, only 7 is mapped to 3 here; every
                                    ' other value becomes 7. Bank and card fields are blanked and
                                    ' cod_pessoa is NULL.
                                    wn_formapag = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("formapag")
                                    cmSegParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmSegParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                    cmSegParcelaInclui.Parameters("pcod_status").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("status") + 1
                                    Select Case wn_formapag
                                        Case 1
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 5
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 6
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 7
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 3
                                        Case Else
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                    End Select
                                    cmSegParcelaInclui.Parameters("pcod_banco").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pcod_bandeira").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pcod_pessoa").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pagencia").Value = ""
                                    cmSegParcelaInclui.Parameters("pconta").Value = ""
                                    cmSegParcelaInclui.Parameters("pcpfcnpj").Value = ""
                                    cmSegParcelaInclui.Parameters("pncartao").Value = ""
                                    cmSegParcelaInclui.Parameters("pvalidade").Value = ""
                                    cmSegParcelaInclui.Parameters("pobscartao").Value = ""
                                    cmSegParcelaInclui.Parameters("pnparcela").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("nparcela")
                                    cmSegParcelaInclui.Parameters("pdtvencimento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("vencimento"))
                                    cmSegParcelaInclui.Parameters("pvalor").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("valor")
                                    cmSegParcelaInclui.Parameters("pdtpagamento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("dtpagamento"))

                                    wc_descrerro = "cmSegParcelas - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmSegParcelaInclui.ExecuteNonQuery()

                                Else

                                    'INCLUSÃO DE PARCELA EXISTENTE
                                    'parcela de cabec
                                    cmComCabecInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmComCabecInclui.Parameters("pcod_tipolanca").Value = 3
                                    cmComCabecInclui.Parameters("pqtd_parcelas").Value = 1
                                    cmComCabecInclui.Parameters("pdtproducao").Value = dtValida(.Item("dtlancamento"))
                                    cmComCabecInclui.Parameters("ppremioliquido").Value = 0
                                    cmComCabecInclui.Parameters("pcustoapolice").Value = 0
                                    cmComCabecInclui.Parameters("padicional").Value = 0
                                    cmComCabecInclui.Parameters("piof").Value = 0
                                    cmComCabecInclui.Parameters("pimpostoretido").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("impostoretido")
                                    cmComCabecInclui.Parameters("pparcelacalculo").Value = Math.Round(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("parcelacalculo"), 2)
                                    cmComCabecInclui.Parameters("pcomissaotrab").Value = 0
                                    cmComCabecInclui.Parameters("pcod_dc").Value = 1
                                    cmComCabecInclui.Parameters("pqtd_comissao").Value = 1
                                    ' The header's commission is the rounded value of the matched
                                    ' legacy instalment. The split rows below are computed from
                                    ' the unrounded value and rounded per share.
                                    cmComCabecInclui.Parameters("pvalorcomissao").Value = Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("valor"), 2)
                                    cmComCabecInclui.Parameters("pcomissaobruta").Value = 0
                                    cmComCabecInclui.Parameters("pdesconto").Value = 0
                                    cmComCabecInclui.Parameters("ptipo_data").Value = 1
                                    cmComCabecInclui.Parameters("ptipo_segunda").Value = 1
                                    cmComCabecInclui.Parameters("pobs").Value = stValido(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("ntitulo"))

                                    wc_descrerro = "cmComCabec - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmComCabecInclui.ExecuteNonQuery()

                                    wc_descrerro = "cmCodigoCabec - Parte 43"
                                    wn_cod_cabec = cmRetornaChave.ExecuteScalar()

                                    'alterar valorcomissao do com_cabec
                                    wn_rateio_grade = 0.0
                                    dtComRateio.Rows.Clear()
                                    ' The split for a matched instalment is selected by
                                    ' chaveproposta, chavefatura and seq together, with a full
                                    ' scan. The sum of the producers' porcentagemgrade becomes the
                                    ' header's comissaotrab: grades of 6 and 4 give 10.
                                    For wn_indicecom_rateio = 0 To ds.Tables.Item("com_rateio").Rows.Count - 1
                                        If ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("chaveproposta") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chaveproposta") Then
                                            If ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("chavefatura") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("chavefatura") Then
                                                If ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("seq") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("seq") Then
                                                    dtComRateio.Rows.Add()
                                                    dtComRateio.Rows(dtComRateio.Rows.Count - 1)("cod_produtor") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("codprod")
                                                    dtComRateio.Rows(dtComRateio.Rows.Count - 1)("rateio") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("porcentagem")
                                                    dtComRateio.Rows(dtComRateio.Rows.Count - 1)("grade") = ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("porcentagemgrade")
                                                    wn_rateio_grade = wn_rateio_grade + ds.Tables.Item("com_rateio").Rows(wn_indicecom_rateio).Item("porcentagemgrade")
                                                End If
                                            End If
                                        End If
                                    Next wn_indicecom_rateio

                                    cmAlteraComissaoTrabalha.Parameters("pcomissaotrab").Value = wn_rateio_grade
                                    cmAlteraComissaoTrabalha.Parameters("pcodigo").Value = wn_cod_cabec

                                    wc_descrerro = "cmComissaoTrabalhadaGrade - Parte 4"
                                    cmAlteraComissaoTrabalha.ExecuteNonQuery()

                                    cmComParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                    cmComParcelaInclui.Parameters("pcod_status").Value = ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("status") + 1
                                    cmComParcelaInclui.Parameters("pnparcela").Value = ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("nparcela")
                                    cmComParcelaInclui.Parameters("pdtprevista").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("data"))
                                    cmComParcelaInclui.Parameters("pvlprevisto").Value = Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("valor"), 2)
                                    cmComParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")

                                    Select Case ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("status")
                                        Case 0
                                            cmComParcelaInclui.Parameters("pdtrecebe").Value = DBNull.Value
                                            cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                            cmComParcelaInclui.Parameters("pdtmovimento").Value = DBNull.Value
                                        Case 1
                                            cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("dtrecebimento"))
                                            cmComParcelaInclui.Parameters("pvlrecebe").Value = Math.Round(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("vlrecebido"), 2)
                                            cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("dtrecebimento"))
                                        Case 2
                                            cmComParcelaInclui.Parameters("pdtrecebe").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("data"))
                                            cmComParcelaInclui.Parameters("pvlrecebe").Value = DBNull.Value
                                            cmComParcelaInclui.Parameters("pdtmovimento").Value = dtValida(ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("data"))
                                    End Select
                                    cmComParcelaInclui.Parameters("pautomatica").Value = False

                                    wc_descrerro = "cmComParcelas - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmComParcelaInclui.ExecuteNonQuery()

                                    wc_descrerro = "cmCodigoCabec - Parte 44"
                                    wn_cod_parcela = cmRetornaChaveParcela.ExecuteScalar()

                                    ' Keeps the highest new com_parcelas code among the matched
                                    ' instalments of this invoice; unmatched instalments never
                                    ' update it.
                                    If wn_chaveparcelaseg < wn_cod_parcela Then wn_chaveparcelaseg = wn_cod_parcela

                                    For wn_indicerateio As Integer = 0 To dtComRateio.Rows.Count - 1
                                        cmComRateioInclui.Parameters("pcod_parcela").Value = wn_cod_parcela
                                        cmComRateioInclui.Parameters("pcod_produtor").Value = dtComRateio.Rows(wn_indicerateio).Item("cod_produtor")
                                        cmComRateioInclui.Parameters("prateio").Value = dtComRateio.Rows(wn_indicerateio).Item("rateio")
                                        wn_vlrateio = ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("valor") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                        wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                        cmComRateioInclui.Parameters("pvlprevisto").Value = wn_vlrateio
                                        cmComRateioInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                        cmComRateioInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                        If ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("status") = 1 Then
                                            wn_vlrateio = ds.Tables.Item("com_parcelas").Rows(wn_codparcelacom).Item("vlrecebido") * dtComRateio.Rows(wn_indicerateio).Item("rateio") / 100
                                            wn_vlrateio = Math.Round(wn_vlrateio, 2)
                                            cmComRateioInclui.Parameters("pvlrecebido").Value = wn_vlrateio
                                        Else
                                            cmComRateioInclui.Parameters("pvlrecebido").Value = DBNull.Value
                                        End If

                                        wc_descrerro = "cmComRateio - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                        cmComRateioInclui.ExecuteNonQuery()
                                    Next wn_indicerateio
                                    wn_formapag = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("formapag")
                                    cmSegParcelaInclui.Parameters("pcod_proposta").Value = .Item("chaveproposta")
                                    cmSegParcelaInclui.Parameters("pcod_cabec").Value = wn_cod_cabec
                                    cmSegParcelaInclui.Parameters("pcod_status").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("status") + 1
                                    Select Case wn_formapag
                                        Case 1
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 5
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 6
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                        Case 7
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 3
                                        Case Else
                                            cmSegParcelaInclui.Parameters("pcod_formapagto").Value = 7
                                    End Select
                                    cmSegParcelaInclui.Parameters("pcod_banco").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pcod_bandeira").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pcod_pessoa").Value = DBNull.Value
                                    cmSegParcelaInclui.Parameters("pagencia").Value = ""
                                    cmSegParcelaInclui.Parameters("pconta").Value = ""
                                    cmSegParcelaInclui.Parameters("pcpfcnpj").Value = ""
                                    cmSegParcelaInclui.Parameters("pncartao").Value = ""
                                    cmSegParcelaInclui.Parameters("pvalidade").Value = ""
                                    cmSegParcelaInclui.Parameters("pobscartao").Value = ""
                                    cmSegParcelaInclui.Parameters("pnparcela").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("nparcela")
                                    cmSegParcelaInclui.Parameters("pdtvencimento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("vencimento"))
                                    cmSegParcelaInclui.Parameters("pvalor").Value = ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("valor")
                                    cmSegParcelaInclui.Parameters("pdtpagamento").Value = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indicesegpar).Item("dtpagamento"))

                                    wc_descrerro = "cmSegParcelas - Parte 4 - ChaveFatura: " & .Item("chavefatura").ToString
                                    cmSegParcelaInclui.ExecuteNonQuery()
                                End If
                            End If
                        End If
                    Next

                    ' At most one instalment per invoice is flagged automatic: the last matched
                    ' one inserted. Nothing is flagged when no seg_parcelas row of the invoice
                    ' matched a commission instalment.
                    If wn_chaveparcelaseg <> -1 And .Item("automatica") = "S" Then
                        cmComParcelaAuto.Parameters("pcodigo").Value = wn_chaveparcelaseg
                        cmComParcelaAuto.ExecuteNonQuery()
                    End If

                End With
            Next wn_indicefatura

            'extrato manual
            For wn_indiceextrato = 0 To ds.Tables.Item("com_extrato").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                With ds.Tables.Item("com_extrato").Rows(wn_indiceextrato)

                    ' Descriptions are trimmed and then cut to their first 60 characters; a null
                    ' description becomes an empty string.
                    cmExtratoProdutor.Parameters("pdescricao").Value = Mid(stValido(.Item("descrlanca")), 1, 60)
                    cmExtratoProdutor.Parameters("pdata").Value = dtValida(.Item("dtlanca"))
                    ' Every migrated entry gets the fixed hour "09:00" and user 1.
                    cmExtratoProdutor.Parameters("phora").Value = "09:00"
                    cmExtratoProdutor.Parameters("pcod_produtor").Value = .Item("codprod")
                    cmExtratoProdutor.Parameters("pcod_usuario").Value = 1
                    cmExtratoProdutor.Parameters("ptipodc").Value = .Item("tipodc")
                    ' Only "C" goes to the credit column; every other tipodc value is written as a
                    ' debit.
                    If .Item("tipodc") = "C" Then
                        cmExtratoProdutor.Parameters("pvalorc").Value = .Item("vllanca")
                        cmExtratoProdutor.Parameters("pvalord").Value = 0
                    Else
                        cmExtratoProdutor.Parameters("pvalorc").Value = 0
                        cmExtratoProdutor.Parameters("pvalord").Value = .Item("vllanca")
                    End If
                    cmExtratoProdutor.Parameters("psaldo").Value = .Item("vlsaldo")
                    ' The origin is kept only when pagamento is "N"; "S" and any other value store
                    ' NULL.
                    If .Item("pagamento") = "N" Then
                        cmExtratoProdutor.Parameters("pcod_origem").Value = .Item("origem")
                    Else
                        cmExtratoProdutor.Parameters("pcod_origem").Value = DBNull.Value
                    End If

                    wc_descrerro = "cmExtratoProdutor - ChaveExtrato: " & .Item("chaveextrato").ToString
                    cmExtratoProdutor.ExecuteNonQuery()

                    If .Item("pagamento") = "S" Then
                        ' com_pagprodutor receives its codigo from chaveextrato, which requires
                        ' IDENTITY_INSERT to be on for that table. SQL Server allows only one
                        ' table per session to have it on, so it is switched off again after every
                        ' row.
                        cmComCabec.CommandText = "SET IDENTITY_INSERT com_pagprodutor ON"
                        cmComCabec.ExecuteNonQuery()

                        cmComPagProdutor.Parameters("pcodigo").Value = .Item("chaveextrato")
                        cmComPagProdutor.Parameters("pdata").Value = dtValida(.Item("dtlanca"))
                        cmComPagProdutor.Parameters("phora").Value = "09:00"
                        cmComPagProdutor.Parameters("pcod_produtor").Value = .Item("codprod")
                        cmComPagProdutor.Parameters("pcod_usuario").Value = 1
                        ' Payments are stored with the sign reversed: a statement entry with
                        ' vllanca -250 gives valor 250.
                        cmComPagProdutor.Parameters("pvalor").Value = .Item("vllanca") * -1
                        cmComPagProdutor.Parameters("pdescricao").Value = Mid(stValido(.Item("descrlanca")), 1, 60)
                        cmComPagProdutor.Parameters("pativo").Value = IIf(.Item("status") = "A", True, False)

                        wc_descrerro = "cmPagarProdutor - ChaveExtrato: " & .Item("chaveextrato").ToString
                        cmComPagProdutor.ExecuteNonQuery()

                        cmComParcela.CommandText = "SET IDENTITY_INSERT com_pagprodutor OFF"
                        cmComParcela.ExecuteNonQuery()
                    End If

                End With
            Next wn_indiceextrato

            'impostos
            For wn_indiceimposto As Integer = 0 To ds.Tables.Item("impostos").Rows.Count - 1
                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
                With ds.Tables.Item("impostos").Rows(wn_indiceimposto)

                    cmImpostosInclui.Parameters("pdata").Value = dtValida(.Item("data"))
                    cmImpostosInclui.Parameters("pcod_seguradora").Value = .Item("codseg")

                    ' Amounts outside the range accepted by vlValido10_2 are written as 0, not
                    ' clipped to the limit.
                    cmImpostosInclui.Parameters("pbruto").Value = vlValido10_2(.Item("bruto"))
                    cmImpostosInclui.Parameters("pir").Value = vlValido10_2(.Item("ir"))
                    cmImpostosInclui.Parameters("piss").Value = vlValido10_2(.Item("iss"))
                    cmImpostosInclui.Parameters("pinss").Value = vlValido10_2(.Item("inss"))
                    cmImpostosInclui.Parameters("pdebito").Value = vlValido10_2(.Item("debito"))
                    cmImpostosInclui.Parameters("pcredito").Value = vlValido10_2(.Item("credito"))
                    wc_descrerro = "cmImpostos - ChaveImposto: " & .Item("chave").ToString

                    cmImpostosInclui.ExecuteNonQuery()

                End With
            Next wn_indiceimposto


            ' The bar is then set to its maximum, so it shows complete however many steps were
            ' taken.
            tnMigrar.Commit()
            fechar_cn(cn)
            ProgressBarControl1.EditValue = ProgressBarControl1.Properties.Maximum
            Return ""


        Catch ex As Exception

            ' Every insert and update above is undone. If the rollback itself fails, the message
            ' returned is that error alone, without the step description.
            Try
                tnMigrar.Rollback()
                fechar_cn(cn)
                ' wc_descrerro holds the description of the last statement attempted, so the
                ' message reads like "cmComParcelas - Parte 1 - Proposta: 123" followed by the
                ' error text.
                fazer_migracao = wc_descrerro & " - " & Err.Description
            Catch ex2 As Exception
                fazer_migracao = Err.Description
                fechar_cn(cn)
            End Try

            Exit Function

        End Try

    End Function

    ''' <summary>
    ''' The impostoretido of the given proposal, found by a linear search of seg_proposta; 0 when
    ''' the proposal is missing.
    ''' </summary>
    Public Function retorna_imposto_retido(ByVal wn_chaveproposta As Integer) As Decimal

        Dim wn_indice As Integer

        retorna_imposto_retido = 0.0
        For wn_indice = 0 To ds.Tables.Item("seg_proposta").Rows.Count - 1
            With ds.Tables.Item("seg_proposta").Rows(wn_indice)
                If .Item("chaveproposta") = wn_chaveproposta Then
                    retorna_imposto_retido = .Item("impostoretido")
                    Exit For
                End If
            End With
        Next

    End Function

    ''' <summary>
    ''' Returns 1 when the proposal's second insured instalment repeats the first after a regular
    ''' interval, with the same value and payment details, and 2 otherwise. Instalments 1 and 2 are
    ''' found by a full scan, independent of the cursors in fazer_migracao.
    ''' </summary>
    Public Function verifica_tipo_segunda(ByVal wn_chaveproposta As Integer, ByVal wn_tipodata As Integer) As Integer

        Dim wn_primeiraparcela As Integer = -1
        Dim wn_indice As Integer
        Dim wn_indiceseg As Integer = -1
        Dim wd_datainicio As Date
        Dim wd_datasegunda As Date

        For wn_indice = 0 To ds.Tables.Item("seg_parcelas").Rows.Count - 1
            With ds.Tables.Item("seg_parcelas").Rows(wn_indice)
                If .Item("chaveproposta") = wn_chaveproposta And
                   .Item("nparcela") = 1 Then
                    wn_primeiraparcela = wn_indice
                End If
                If .Item("chaveproposta") = wn_chaveproposta And
                    .Item("nparcela") = 2 Then
                    wn_indiceseg = wn_indice
                End If
            End With

            If wn_primeiraparcela <> -1 And wn_indiceseg <> -1 Then
                Exit For
            End If
        Next

        'tipo de lancamento recorrente?
        If wn_primeiraparcela = -1 Or wn_indiceseg = -1 Then
            verifica_tipo_segunda = 1
            Exit Function
        End If

        With ds.Tables.Item("seg_parcelas").Rows(wn_primeiraparcela)
            wd_datainicio = dtValida(.Item("vencimento"))
            wd_datasegunda = dtValida(ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("vencimento"))

            ' With tipo 1, the second due date must be exactly one calendar month later: 15/01
            ' expects 15/02. AddMonths clamps to the last day of the month, so 31/01 expects 28/02
            ' or 29/02. Any other tipo requires exactly 30 days, so 15/03 expects 14/04.
            If wn_tipodata = 1 Then
                If wd_datasegunda <> wd_datainicio.AddMonths(1) Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
            Else
                If wd_datasegunda <> wd_datainicio.AddDays(30) Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
            End If

            ' Any field that differs, or any comparison that throws, gives 2.
            Try
                If .Item("valor") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("valor") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("formapag") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("formapag") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("codbanco") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("codbanco") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("agencia") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("agencia") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("conta") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("conta") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("pessoa") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("pessoa") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("cpfcnpj") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("cpfcnpj") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("codbandeira") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("codbandeira") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("ncartao") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("ncartao") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("validadecartao") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("validadecartao") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
                If .Item("obscartao") <> ds.Tables.Item("seg_parcelas").Rows(wn_indiceseg).Item("obscartao") Then
                    verifica_tipo_segunda = 2
                    Exit Function
                End If
            Catch ex As Exception
                verifica_tipo_segunda = 2
                Exit Function
            End Try

        End With

        verifica_tipo_segunda = 1

    End Function

    ''' <summary>
    ''' Null and non-date values become DBNull. Dates are clamped to 01/01/1900 to 01/01/2079, so
    ''' 15/05/1850 is sent as 01/01/1900.
    ''' </summary>
    Public Function dtValida(ByVal wd_data As Object) As Object

        dtValida = DBNull.Value

        If IsDBNull(wd_data) Then
            dtValida = DBNull.Value
            Exit Function
        End If

        If IsDate(wd_data) Then
            ' 01/01 reads the same as day/month or month/day, so these bounds do not depend on the
            ' current culture.
            If wd_data < CDate("01/01/1900") Then
                dtValida = CDate("01/01/1900")
                Exit Function
            End If
            If wd_data > CDate("01/01/2079") Then
                dtValida = CDate("01/01/2079")
                Exit Function
            End If
            dtValida = wd_data
        Else
            dtValida = DBNull.Value
        End If

    End Function

    ''' <summary>
    ''' DBNull becomes an empty string; anything else is converted to a trimmed string.
    ''' </summary>
    Public Function stValido(ByVal wc_string As Object) As Object

        stValido = ""
        If Not IsDBNull(wc_string) Then
            stValido = Trim(wc_string)
        End If

    End Function

    ''' <summary>
    ''' Values above 9999999.99 or below -999999.99 become 0 rather than being clipped. 12000000 and
    ''' -1500000 both give 0. The two bounds are not symmetric.
    ''' </summary>
    Public Function vlValido10_2(ByVal wn_valor As Double) As Decimal

        If wn_valor > 9999999.99 Then
            vlValido10_2 = 0.0
        Else
            If wn_valor < -999999.99 Then
                vlValido10_2 = 0.0
            Else
                vlValido10_2 = wn_valor
            End If
        End If

    End Function

    ''' <summary>
    ''' Marks one migrar row as fully migrated by setting migrado to 100; always returns True.
    ''' </summary>
    Public Function percentual_total(ByVal wn_linha As Integer) As Boolean
        DsManutencao.migrar.Rows(wn_linha).Item("migrado") = 100
        Return True
    End Function


End Class
