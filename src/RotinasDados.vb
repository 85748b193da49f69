' Holds shared data routines for the client forms: lookups over local DataTables, dialogs that
' exchange values through global structures, and add, edit, delete and reorder operations sent to
' the server. Most server calls follow one pattern. If wc_tipoacesso is "D" the call goes to
' webservicelocal, otherwise to a SOAP client built by criar_obj_web(0). The call runs between
' exibir_aguardando and fechar_aguardando. A caught exception sets a connection flag that turns
' into a "cannot connect" message. Otherwise the first row of the returned table gives the outcome
' in "vf" and, on failure, the text in "mensagem".
Imports System.Data.SqlClient
Module RotinasDados
    ''' <summary>
    ''' Returns the producer code that an initial search should be limited to, or 0 for no limit.
    ''' The code is used only when the user is linked to a producer (nonzero cod_produtor) and the
    ''' client setting produtorvisualizalista is off. Example: user producer 12 with the list
    ''' setting off gives 12; the same user with the setting on gives 0.
    ''' </summary>
    Public Function codigo_produtor_para_busca_inicial() As Integer

        codigo_produtor_para_busca_inicial = 0
        If stUsuario.cod_produtor <> 0 Then
            If Not stCliente.produtorvisualizalista Then
                codigo_produtor_para_busca_inicial = stUsuario.cod_produtor
            End If
        End If

    End Function

    ''' <summary>
    ''' Scans every row and returns the "codigo" of the row flagged "padrao". The loop does not stop
    ''' at the first match, so if several rows are flagged the last one wins: flags on codes 3 and 7
    ''' return 7. With no flagged row, or an empty table, the result stays 0.
    ''' </summary>
    Public Function retorna_codigo_padrao_pagar(ByVal tb As DataTable) As Integer

        Dim wn_l As Integer
        retorna_codigo_padrao_pagar = 0
        For wn_l = 0 To tb.Rows.Count - 1
            If tb.Rows(wn_l).Item("padrao") = True Then
                retorna_codigo_padrao_pagar = tb.Rows(wn_l).Item("codigo")
            End If
        Next wn_l

    End Function

    ''' <summary>
    ''' Opens the coverage maintenance dialog for the given line of business, then reloads that
    ''' line's coverages into the form's table and binds it. Returns False if the user cancels or
    ''' the reload fails.
    ''' </summary>
    Public Function incluir_nova_cobertura_item(ByVal wn_codramo As Integer, ByRef objBinding As BindingSource, ByVal tbCoberturasFormulario As DataTable) As Boolean

        ' The dialog reads stRamo.codigo and reports through stVar, so these globals must be set
        ' before ShowDialog. Resetting confirma to False ensures that closing the dialog without
        ' confirming counts as a cancel.
        stVar.codigo = 0
        stVar.confirma = False
        stRamo.codigo = wn_codramo
        frmCoberturasManutencao.ShowDialog()
        If Not stVar.confirma Then
            incluir_nova_cobertura_item = False
            Exit Function
        End If

        ' The form table is emptied before the download. If the server returns nothing or the copy
        ' fails, the caller is left with an empty table rather than the old rows.
        tbCoberturasFormulario.Rows.Clear()

        Dim dsCoberturas As New DataTable
        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsCoberturas = webservicelocal.dsSeguros_Coberturas_Ramo(wc_wregcliente, wn_codramo)
            Else
                Dim clientews As New webSyteLio.ServiceSoapClient
                clientews = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsCoberturas = clientews.dsSeguros_Coberturas_Ramo(wc_wregcliente, wn_codramo)
            End If

            fechar_aguardando()

            ' An empty result is treated as a load failure, not as "no coverages", so a line of
            ' business with no coverages also returns False.
            If tb_Vazia(dsCoberturas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                incluir_nova_cobertura_item = False
                Exit Function
            End If

            ' The rows are copied into the caller's existing table rather than the table being
            ' replaced, so bindings and references the form already holds keep pointing at the
            ' same object. The binding is then re-pointed to it.
            If Not transfere_dados_tb(dsCoberturas, tbCoberturasFormulario, False) Then
                erro_comum("Não foi possível carregar tabela Origem/Destino.")
                incluir_nova_cobertura_item = False
                Exit Function
            End If

            objBinding.DataSource = tbCoberturasFormulario

            incluir_nova_cobertura_item = True

        Catch ex As Exception
            erro_comum(ex.Message)
            incluir_nova_cobertura_item = False
        End Try

    End Function

    ''' <summary>
    ''' Same flow as the coverage routine, applied to clauses. It sets the globals, shows the clause
    ''' maintenance dialog and continues only on confirmation, then clears the form table, refills
    ''' it from the server for the line of business and rebinds it. Returns True only when every
    ''' step succeeds.
    ''' </summary>
    Public Function incluir_nova_clausula_item(ByVal wn_codramo As Integer, ByRef objBinding As BindingSource, ByVal tbClausulasFormulario As DataTable) As Boolean

        stVar.codigo = 0
        stVar.confirma = False
        stRamo.codigo = wn_codramo
        frmClausulasManutencao.ShowDialog()
        If Not stVar.confirma Then
            incluir_nova_clausula_item = False
            Exit Function
        End If

        tbClausulasFormulario.Rows.Clear()

        Dim dsClausulas As New DataTable
        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsClausulas = webservicelocal.dsSeguros_Clausulas_Ramo(wc_wregcliente, wn_codramo)
            Else
                Dim clientews As New webSyteLio.ServiceSoapClient
                clientews = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsClausulas = clientews.dsSeguros_Clausulas_Ramo(wc_wregcliente, wn_codramo)
            End If

            fechar_aguardando()

            If tb_Vazia(dsClausulas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                incluir_nova_clausula_item = False
                Exit Function
            End If

            If Not transfere_dados_tb(dsClausulas, tbClausulasFormulario, False) Then
                erro_comum("Não foi possível carregar tabela Origem/Destino.")
                incluir_nova_clausula_item = False
                Exit Function
            End If

            objBinding.DataSource = tbClausulasFormulario

            incluir_nova_clausula_item = True

        Catch ex As Exception
            erro_comum(ex.Message)
            incluir_nova_clausula_item = False
        End Try

    End Function

    ''' <summary>
    ''' Asks the server to delete a proposal and passes along the folder key, the current flag, the
    ''' origin code and the caller's table list unchanged. Returns True only when the server reports
    ''' success in "vf". A communication failure shows a generic message. A refusal from the server
    ''' shows the server's own message.
    ''' </summary>
    Public Function excluir_proposta(ByVal wn_propostaexcluir As Integer, ByVal wn_chavepasta As Integer, ByVal wl_atual As Boolean, ByVal wn_origem As Integer, ByVal tbTabelas As DataTable) As Boolean

        Dim wl_TemConexao As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRet = webservicelocal.modeluRotinasDados_excluir_proposta(wc_wregcliente, wn_propostaexcluir, wn_chavepasta, wl_atual, wn_origem, tbTabelas)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clientews As New webSyteLio.ServiceSoapClient
                clientews = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsRet = clientews.modeluRotinasDados_excluir_proposta(wc_wregcliente, wn_propostaexcluir, wn_chavepasta, wl_atual, wn_origem, tbTabelas)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' Checked before dsRet is read, because after a failed call dsRet is still the empty table
        ' created above and has no row 0.
        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            excluir_proposta = False
            Exit Function
        End If

        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            excluir_proposta = False
        Else
            excluir_proposta = True
        End If

    End Function

    ''' <summary>
    ''' Deletes one item by its key on the server, passing tbTabelas through. It uses the same
    ''' connection-flag and "vf"/"mensagem" handling as proposal deletion and returns True only on a
    ''' server-confirmed success.
    ''' </summary>
    Public Function excluir_item(ByVal wn_chaveitem As Integer, ByVal tbTabelas As DataTable) As Boolean

        Dim wl_TemConexao As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRet = webservicelocal.modeluRotinasDados_excluir_item(wc_wregcliente, wn_chaveitem, tbTabelas)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clientews As New webSyteLio.ServiceSoapClient
                clientews = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsRet = clientews.modeluRotinasDados_excluir_item(wc_wregcliente, wn_chaveitem, tbTabelas)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            excluir_item = False
            Exit Function
        End If

        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            excluir_item = False
        Else
            excluir_item = True
        End If

    End Function

    ''' <summary>
    ''' Hands the proposal key, duplication type and line-of-business type to the duplication dialog
    ''' through the stDuplica global. Returns whatever confirma the dialog leaves there. confirma is
    ''' cleared first so that closing the dialog counts as not duplicated.
    ''' </summary>
    Public Function duplica_proposta(ByVal wn_chaveproposta As Integer, ByVal wc_tipoduplica As String, ByVal wn_codiporamo As Integer) As Boolean

        stDuplica.confirma = False
        stDuplica.tipoproposta = wc_tipoduplica
        stDuplica.chaveproposta = wn_chaveproposta
        stDuplica.tiporamo = wn_codiporamo
        frmDuplica.ShowDialog()
        duplica_proposta = stDuplica.confirma

    End Function

    ''' <summary>
    ''' Asks the server whether a digital file exists for the given origin and origin code, and
    ''' returns its boolean answer directly. Unlike the other routines, a communication failure
    ''' shows no message and simply reports False, so callers cannot tell "no file" from "server
    ''' unreachable".
    ''' </summary>
    Public Function verifica_existe_arquivodigital(ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As Boolean

        Dim wl_TemConexao As Boolean = True
        verifica_existe_arquivodigital = False

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                verifica_existe_arquivodigital = webservicelocal.dsDigital_verifica_existe(wc_wregcliente, wn_origem, wn_codorigem)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim clientews As New webSyteLio.ServiceSoapClient
                clientews = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                verifica_existe_arquivodigital = clientews.dsDigital_verifica_existe(wc_wregcliente, wn_origem, wn_codorigem)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If Not wl_TemConexao Then verifica_existe_arquivodigital = False

    End Function

#Region "Campos Tabelas"

    ''' <summary>
    ''' Inserts a new row holding the trimmed description into the named SQL table on the server.
    ''' wl_temordem is forwarded so the server can handle an ordering column. On success the new key
    ''' is returned to the caller through stFormulario.codigo rather than through the return value,
    ''' which only signals success.
    ''' </summary>
    Public Function incluir_registro(ByVal wc_texto As String,
                                     ByVal wc_tabelasql As String,
                                     ByVal wc_campodescricao As String,
                                     ByVal wl_temordem As Boolean) As Boolean

        ' Trimming first means that input made only of spaces is rejected as blank before any
        ' server call.
        wc_texto = Trim(wc_texto)
        If wc_texto = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            incluir_registro = False
            Exit Function
        End If

        Dim wl_TemConexao As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRet = webservicelocal.web_incluir_registro(wc_wregcliente, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim client As New webSyteLio.ServiceSoapClient
                client = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsRet = client.web_incluir_registro(wc_wregcliente, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            incluir_registro = False
            Exit Function
        End If

        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            incluir_registro = False
        Else
            ' Callers must read stFormulario.codigo right after a True result. Any later call that
            ' writes it would overwrite the new key.
            stFormulario.codigo = dsRet.Rows(0).Item("codigo")
            incluir_registro = True
        End If

    End Function

    ''' <summary>
    ''' Updates the description column of one row in the named SQL table. The row is found by the
    ''' key column name and key value given. A blank description after trimming is rejected locally,
    ''' and the server's "vf" decides the result.
    ''' </summary>
    Public Function alterar_registro(ByVal wc_texto As String,
                                     ByVal wc_tabelasql As String,
                                     ByVal wc_campochave As String,
                                     ByVal wc_campodescricao As String,
                                     ByVal wn_campochave As Integer) As Boolean

        wc_texto = Trim(wc_texto)
        If wc_texto = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            alterar_registro = False
            Exit Function
        End If

        Dim wl_TemConexao As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRet = webservicelocal.web_alterar_registro(wc_wregcliente, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim client As New webSyteLio.ServiceSoapClient
                client = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsRet = client.web_alterar_registro(wc_wregcliente, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            alterar_registro = False
            Exit Function
        End If

        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            alterar_registro = False
        Else
            alterar_registro = True
        End If

    End Function

    ''' <summary>
    ''' Deletes the row at wn_linha of a local table from the server table, after validation and
    ''' user confirmation. On success it also removes that row from the local table, so the grid
    ''' bound to it updates without a reload.
    ''' </summary>
    Public Function excluir_registro(ByVal tbLocal As DataTable,
                                     ByVal wn_linha As Integer,
                                     ByVal wc_tabelasql As String,
                                     ByVal wc_campochave As String,
                                     ByVal wc_campodescricao As String,
                                     ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView,
                                     ByVal wl_podeexcluirultimo As Boolean) As Boolean

        ' The grid check uses griddev while the row read below comes from wn_linha, so the caller
        ' must pass a row index that matches the grid's current row.
        If Not linha_valida(griddev) Then
            excluir_registro = False
            Exit Function
        End If

        ' When the last record may not be removed, a table with exactly one row is refused.
        ' Example: with wl_podeexcluirultimo False and Rows.Count 1, the message appears and
        ' nothing is sent to the server.
        If Not wl_podeexcluirultimo Then
            If tbLocal.Rows.Count = 1 Then
                mensagem("Atenção!", "Este é o último registro do cadastro e não pode ser excluído. Cadastre um outro antes de excluir este.")
                excluir_registro = False
                Exit Function
            End If
        End If

        ' The confirmation text shows the trimmed value of the description column, so the user
        ' sees what is about to be deleted.
        If Not confirma("Excluir", "Pode excluir " & Trim(tbLocal.Rows(wn_linha).Item(wc_campodescricao)) & " ?", True) Then
            excluir_registro = False
            Exit Function
        End If

        Dim wl_TemConexao As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsRet = webservicelocal.web_excluir_registro(wc_wregcliente, wc_tabelasql, wc_campochave, tbLocal.Rows(wn_linha).Item(wc_campochave))
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim client As New webSyteLio.ServiceSoapClient
                client = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsRet = client.web_excluir_registro(wc_wregcliente, wc_tabelasql, wc_campochave, tbLocal.Rows(wn_linha).Item(wc_campochave))
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            excluir_registro = False
            Exit Function
        End If

        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            excluir_registro = False
        Else
            ' Delete followed by AcceptChanges removes the row from the table at once, instead of
            ' leaving it marked as Deleted for a later update. Indexes of rows after wn_linha
            ' shift down by one.
            tbLocal.Rows(wn_linha).Delete()
            tbLocal.AcceptChanges()
            excluir_registro = True
        End If

    End Function

    ''' <summary>
    ''' Moves the row at wn_linha up one place by sending the order and code values of that row and
    ''' of the row above it to the server routine that handles moves in both directions. On success
    ''' wn_reg_move records the row index. The local table is not changed here.
    ''' </summary>
    Public Function move_para_cima_dev(ByVal dsTabela As DataTable,
                                       ByVal wc_campocodigo As String,
                                       ByVal wc_campoordem As String,
                                       ByVal wc_nometabela As String,
                                       ByVal wn_linha As Integer) As Boolean

        If dsTabela.Rows.Count = 0 Then
            move_para_cima_dev = False
            Exit Function
        End If

        ' Row 0 has nothing above it, and negative indexes are invalid, so both stop here.
        ' Example: wn_linha 3 pairs rows 3 and 2, while wn_linha 0 returns False without a server
        ' call.
        If wn_linha <= 0 Then
            move_para_cima_dev = False
            Exit Function
        End If

        Dim wn_reg As Integer = wn_linha
        ' The order and code values are read as Integer, so both columns must hold numeric,
        ' non-null values for these two rows.
        Dim wn_l1_ordem As Integer = dsTabela.Rows(wn_linha).Item(wc_campoordem)
        Dim wn_l2_ordem As Integer = dsTabela.Rows(wn_linha - 1).Item(wc_campoordem)
        Dim wn_l1_codigo As Integer = dsTabela.Rows(wn_linha).Item(wc_campocodigo)
        Dim wn_l2_codigo As Integer = dsTabela.Rows(wn_linha - 1).Item(wc_campocodigo)
        Dim wl_TemConexao As Boolean = True
        Dim wl_TemResultado As Boolean = True

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wl_TemResultado = webservicelocal.web_move_cima_baixo_dev(wc_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_l1_ordem, wn_l2_ordem, wn_l1_codigo, wn_l2_codigo)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim client As New webSyteLio.ServiceSoapClient
                client = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                wl_TemResultado = client.web_move_cima_baixo_dev(wc_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_l1_ordem, wn_l2_ordem, wn_l1_codigo, wn_l2_codigo)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            move_para_cima_dev = False
            Exit Function
        End If

        ' wn_reg_move receives the index the row had before the move, not its new position. The
        ' caller decides how to reposition the grid from it.
        If wl_TemResultado Then
            wn_reg_move = wn_reg
            move_para_cima_dev = True
        Else
            move_para_cima_dev = False
        End If

    End Function

    ''' <summary>
    ''' Mirror of the upward move. It pairs the row at wn_linha with the row below it and sends the
    ''' same kind of request to the same server routine.
    ''' </summary>
    Public Function move_para_baixo_dev(ByVal dsTabela As DataTable,
                                        ByVal wc_campocodigo As String,
                                        ByVal wc_campoordem As String,
                                        ByVal wc_nometabela As String,
                                        ByVal wn_linha As Integer) As Boolean

        If dsTabela.Rows.Count = 0 Then
            move_para_baixo_dev = False
            Exit Function
        End If

        ' The last row has nothing below it. Example: with 5 rows, wn_linha 4 and above are
        ' refused, while wn_linha 3 pairs rows 3 and 4.
        If wn_linha >= dsTabela.Rows.Count - 1 Then
            move_para_baixo_dev = False
            Exit Function
        End If

        Dim wn_reg As Integer = wn_linha
        Dim wn_l1_ordem As Integer = dsTabela.Rows(wn_linha).Item(wc_campoordem)
        Dim wn_l2_ordem As Integer = dsTabela.Rows(wn_linha + 1).Item(wc_campoordem)
        Dim wn_l1_codigo As Integer = dsTabela.Rows(wn_linha).Item(wc_campocodigo)
        Dim wn_l2_codigo As Integer = dsTabela.Rows(wn_linha + 1).Item(wc_campocodigo)
        Dim wl_TemConexao As Boolean = True
        Dim wl_TemResultado As Boolean = True

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wl_TemResultado = webservicelocal.web_move_cima_baixo_dev(wc_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_l1_ordem, wn_l2_ordem, wn_l1_codigo, wn_l2_codigo)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim client As New webSyteLio.ServiceSoapClient
                client = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                wl_TemResultado = client.web_move_cima_baixo_dev(wc_wregcliente, wc_nometabela, wc_campocodigo, wc_campoordem, wn_l1_ordem, wn_l2_ordem, wn_l1_codigo, wn_l2_codigo)
            Catch ex As Exception
                wl_TemConexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_TemConexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            move_para_baixo_dev = False
            Exit Function
        End If

        If wl_TemResultado Then
            wn_reg_move = wn_reg
            move_para_baixo_dev = True
        Else
            move_para_baixo_dev = False
        End If

    End Function

    ''' <summary>
    ''' Builds a two-line text describing the payment method of row wn_l. The method's "tipodado"
    ''' and name are looked up in tbForma. Bank names come from tbBanco and card brands from
    ''' tbBandeira. Null columns become empty text.
    ''' </summary>
    Public Function descricao_forma_pagto(ByVal tb As DataTable, ByVal tbForma As DataTable,
                                          ByVal tbBanco As DataTable, ByVal tbBandeira As DataTable,
                                          ByVal wn_l As Integer) As String

        Dim wc_desc As String = ""
        Dim wc_tipodado As String = "N"
        Dim wc_banco As String = ""
        Dim wc_bandeira As String = ""
        Dim wc_agencia As String = ""
        Dim wc_conta As String = ""
        Dim wn_pessoa As Integer = 1
        Dim wc_cpfcnpj As String = ""
        Dim wc_cartao As String = ""
        Dim wc_validade As String = ""
        Dim wc_obs As String = ""

        With tb.Rows(wn_l)

            wc_tipodado = find_dataset(tbForma, "codigo", "tipodado", .Item("cod_formapagto"))
            wc_desc = find_dataset(tbForma, "codigo", "descricao", .Item("cod_formapagto"))
            ' Only types "B" and "C" add details. Any other type, including one missing from
            ' tbForma, returns just the method description.
            Select Case wc_tipodado

                Case "B"

                    If Not IsDBNull(.Item("cod_banco")) Then
                        wc_banco = find_dataset(tbBanco, "codigo", "descricao", .Item("cod_banco"))
                        ' The bank shows as "code-name". Example: cod_banco 10 whose description
                        ' is "ABC" gives "10-ABC", and with agency "0001" and account "123" the
                        ' first line ends "| 10-ABC | AG: 0001 | CC: 123".
                        wc_banco = .Item("cod_banco") & "-" & wc_banco
                    End If
                    If Not IsDBNull(.Item("agencia")) Then
                        wc_agencia = Trim(.Item("agencia"))
                    End If
                    If Not IsDBNull(.Item("conta")) Then
                        wc_conta = Trim(.Item("conta"))
                    End If
                    If Not IsDBNull(.Item("cod_pessoa")) Then
                        wn_pessoa = .Item("cod_pessoa")
                    End If
                    If Not IsDBNull(.Item("cpfcnpj")) Then
                        wc_cpfcnpj = Trim(.Item("cpfcnpj"))
                    End If

                    wc_desc = wc_desc & " | " & wc_banco & " | AG: " & wc_agencia & " | CC: " & wc_conta
                    ' wn_pessoa starts at 1, so a null cod_pessoa is shown as an individual with
                    ' CPF. Values other than 1 and 2 add no second line at all.
                    Select Case wn_pessoa
                        Case 1
                            wc_desc = wc_desc & vbCrLf & "PESSOA: FÍSICA | CPF: " & wc_cpfcnpj
                        Case 2
                            wc_desc = wc_desc & vbCrLf & "PESSOA: JURÍDICA | CNPJ: " & wc_cpfcnpj
                    End Select

                Case "C"

                    If Not IsDBNull(.Item("cod_bandeira")) Then
                        wc_bandeira = find_dataset(tbBandeira, "codigo", "descricao", .Item("cod_bandeira"))
                    End If
                    If Not IsDBNull(.Item("ncartao")) Then
                        wc_cartao = Trim(.Item("ncartao"))
                    End If
                    If Not IsDBNull(.Item("validade")) Then
                        wc_validade = Trim(.Item("validade"))
                    End If
                    If Not IsDBNull(.Item("obscartao")) Then
                        wc_obs = Trim(.Item("obscartao"))
                    End If
                    ' The card number is shown as stored, after trimming. The second line always
                    ' has the validity date and the note separated by " | ", even when both are
                    ' empty.
                    wc_desc = wc_desc & " | " & wc_bandeira & " | N°: " & wc_cartao
                    wc_desc = wc_desc & vbCrLf & "VALIDADE: " & wc_validade & " | " & wc_obs

            End Select

        End With

        descricao_forma_pagto = wc_desc

    End Function

    ''' <summary>
    ''' Stores a new value in the "sequencia" column of the controle table, using the module's cn
    ''' connection. The statement has no WHERE clause, so every row of controle receives the value.
    ''' The function returns True on every path.
    ''' </summary>
    Public Function alterar_sequencia(ByVal wn_valor As Integer) As Boolean

        Dim X As New SqlCommand
        X.Connection = cn
        X.CommandText = "update controle set sequencia=@psequencia"
        X.Parameters.Add("psequencia", SqlDbType.VarChar)
        ' The number is converted to text and passed through criptografa before it is stored, so
        ' the column holds the transformed text rather than the plain number, and readers must
        ' reverse it with the matching routine.
        X.Parameters("psequencia").Value = criptografa(CStr(wn_valor), "6971")

        ' Any exception from opening the connection or running the update is caught and dropped.
        ' If ExecuteNonQuery throws, the fechar_cn call after it is skipped.
        Try
            abrir_cn()
            X.ExecuteNonQuery()
            fechar_cn(cn)

        Catch ex As Exception
        End Try

        alterar_sequencia = True

    End Function

#End Region

End Module
