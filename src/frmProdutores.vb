' A producer list screen that loads its lookup tables from the server, shows producers in
' GridView1 and acts on the selected grid row. Loading and every server action go through either
' the local webservicelocal object, when wc_tipoacesso is "D", or a SOAP client from
' criar_obj_web(0); both paths take the same arguments. Delete, status toggle and default choice
' send the request first, then read "vf" and "mensagem" from the first row of the reply. Only when
' vf is true is tbProdutores changed locally and AcceptChanges called, so the bound grid matches
' the server without a reload. The other links open modal dialogs and pass the selected producer
' through the shared stVar or stDigital structures.
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Public Class frmProdutores
    ''' <summary>
    ''' carrega_dataset replaces each table with a new instance from the server, so a reference kept
    ''' to an earlier instance stops matching what the form shows.
    ''' </summary>
    Dim tbStatus As New DataTable
    Public tbProdutores As New DataTable
    Public tbBanco As New DataTable
    Public tbPessoa As New DataTable
    Public tbTipochavepix As New DataTable

    Private Sub frmProdutores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On a failed load the form disposes itself before the grid layout is applied; the cause
        ' has already been shown by erro_comum inside carrega_dataset.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' The layout is keyed by the form name, the same key the save and delete layout buttons
        ' use.
        carregar_layout_grid(GridView1, Me.Name)
    End Sub

    ''' <summary>
    ''' Returns True only when the tables arrived and the binding sources were pointed at them; on
    ''' an empty table or an exception it shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset()
        tbStatus.Rows.Clear()
        tbProdutores.Rows.Clear()
        tbBanco.Rows.Clear()
        tbPessoa.Rows.Clear()

        Try
            exibir_aguardando()

            ' Both branches request the same five tables, each with a table name, an ordering
            ' column and an empty last argument.
            If wc_tipoacesso = "D" Then
                tbStatus = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "descricao", "")
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbBanco = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
                tbPessoa = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")
                tbTipochavepix = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores_tipopix", "codigo", "")
            Else
                Dim s As New webSyteLio.ServiceSoapClient
                ' The client made by New is replaced right away by the one criar_obj_web returns.
                s = criar_obj_web(0)

                tbStatus = s.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "descricao", "")
                tbProdutores = s.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbBanco = s.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
                tbPessoa = s.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "codigo", "")
                tbTipochavepix = s.carrega_cadastro_padrao(wc_wregcliente, "produtores_tipopix", "codigo", "")
            End If

            fechar_aguardando()

            ' Or checks all four tables with no short-circuit. tbPessoa is not checked, so an
            ' empty person table does not stop the form from opening.
            If tb_Vazia(tbStatus) Or
               tb_Vazia(tbProdutores) Or
               tb_Vazia(tbBanco) Or
               tb_Vazia(tbTipochavepix) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' The binding sources are pointed at the new tables only after the checks pass,
                ' because the earlier instances they were bound to were replaced above.
                ProdutoresBindingSource.DataSource = tbProdutores
                StatusgeralBindingSource.DataSource = tbStatus

                Return True
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Inclusion passes code 0 and editing passes the selected codprod. confirma is reset
        ' before the modal dialog opens.
        stVar.codigo = 0
        stVar.confirma = False
        frmProdutoresManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The row index comes from wn_linhadev(GridView1), as in every handler here, so
        ' tbProdutores is read by that index and not by the grid's own row handle.
        With tbProdutores.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codprod")
        End With

        stVar.confirma = False
        frmProdutoresManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' A producer with corretora = 1 is refused before the prompt or any server call.
        If tbProdutores.Rows(wn_linhadev(GridView1)).Item("corretora") = 1 Then
            mensagem("Atenção!", "Este produtor não pode ser excluído.")
            Exit Sub
        End If

        If confirma("Excluir", "Pode excluir " & tbProdutores.Rows(wn_linhadev(GridView1)).Item("nome") & " ?", True) = False Then
            Exit Sub
        End If

        ' The key is read before the call because the local row is deleted only after the server
        ' confirms.
        Dim codigo As Int32 = tbProdutores.Rows(wn_linhadev(GridView1)).Item("codprod")

        Dim confirmar As Boolean = True
        Dim tb_retorno As New DataTable
        ' Any exception from the call only sets confirmar to False, and Finally closes the wait
        ' indicator on both outcomes. The user then sees a connection message whatever the real
        ' error was.
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tb_retorno = webservicelocal.web_excluir_registro(wc_wregcliente,
                                                                      "produtores",
                                                                      "codprod",
                                                                      codigo)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim s As New webSyteLio.ServiceSoapClient
                    s = criar_obj_web(0)

                    tb_retorno = s.web_excluir_registro(wc_wregcliente,
                                                        "produtores",
                                                        "codprod",
                                                        codigo)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If


        If confirmar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row from the table outright instead of
        ' leaving it in the Deleted state.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
        Else
            tbProdutores.Rows(wn_linhadev(GridView1)).Delete()
            tbProdutores.AcceptChanges()
        End If
    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If configura_pastas_digitais() = False Then
            Exit Sub
        End If

        stDigital.label1 = tbProdutores.Rows(wn_linhadev(GridView1)).Item("nome")
        stDigital.label2 = ""
        ' origem and codorigem tell frmDigital which record its files belong to; the producer name
        ' goes in label1.
        stDigital.origem = 4
        stDigital.codorigem = tbProdutores.Rows(wn_linhadev(GridView1)).Item("codprod")
        stDigital.somentevisualizar = False

        frmDigital.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbProdutores.Rows(wn_linhadev(GridView1))
            ' The broker producer and the current default producer both refuse a status change
            ' before the prompt.
            If .Item("corretora") = 1 Then
                mensagem("Atenção!", "Produtor principal (CORRETORA) não pode ficar inativo.")
                Exit Sub
            End If

            If .Item("cod_padrao") = 1 Then
                mensagem("Atenção!", "Produtor PADRÃO não pode ficar inativo.")
                Exit Sub
            End If
        End With

        Dim codprod As Int32
        Dim codstatus As Int32
        Dim mensagem_pergunta As String

        'Inverte o status
        With tbProdutores.Rows(wn_linhadev(GridView1))
            codprod = .Item("codprod")
            ' The new value is worked out before the prompt, for example 1 becomes 0 and 0 becomes
            ' 1; the server receives this new value, not the current one.
            codstatus = IIf(.Item("cod_status") = 1, 0, 1)

            ' The prompt and the toggle both test for 1. A value other than 0 or 1 asks to
            ' activate and sets the status to 1.
            If .Item("cod_status") = 1 Then
                mensagem_pergunta = "Pode desativar o produtor : " & .Item("nome") & " ?"
            Else
                mensagem_pergunta = "Pode ativar o produtor : " & .Item("nome") & " ?"
            End If
        End With

        If confirma("Ativação", mensagem_pergunta, True) = False Then
            Exit Sub
        End If

        Dim confirmar As Boolean = True
        Dim tb_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    ' The call passes the target status and the producer code.
                    tb_retorno = webservicelocal.frmProdutores_AlterarStatus(wc_wregcliente, codstatus, codprod)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim s As New webSyteLio.ServiceSoapClient
                    s = criar_obj_web(0)

                    tb_retorno = s.frmProdutores_AlterarStatus(wc_wregcliente, codstatus, codprod)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If confirmar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
        Else
            ' Only cod_status is changed locally. AcceptChanges keeps the row from staying in the
            ' Modified state.
            With tbProdutores.Rows(wn_linhadev(GridView1))
                .Item("cod_status") = codstatus
                tbProdutores.AcceptChanges()
            End With
        End If
    End Sub

    Private Sub navTransferenciaProdutor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTransferenciaProdutor.LinkClicked
        ' Only the user's adm flag is checked; this option needs no selected row.
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Apenas o usuários ADMINISTRADOR tem acesso a esta opção.")
            Exit Sub
        End If

        frmProdutoresTransferencia.ShowDialog()
    End Sub

    Private Sub navAssinatura_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAssinatura.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbProdutores.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codprod")
        End With

        frmProdutoresAssinatura.ShowDialog()
    End Sub

    Private Sub navProdutorPadrao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navProdutorPadrao.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        With tbProdutores.Rows(wn_linhadev(GridView1))
            ' Only a status of exactly 0 is refused here.
            If .Item("cod_status") = 0 Then
                mensagem("Atenção!", "Produtor INATIVO não pode ser definido como padrão.")
                Exit Sub
            End If
        End With

        If confirma("Padrão", "Confirma produtor como PADRÃO ?", True) = False Then
            Exit Sub
        End If

        Dim codproduto As Int32
        With tbProdutores.Rows(wn_linhadev(GridView1))
            codproduto = .Item("codprod")
        End With

        Dim confirmar As Boolean = True
        Dim tb_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tb_retorno = webservicelocal.frmProdutores_DefinirPadrao(wc_wregcliente, codproduto)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim s As New webSyteLio.ServiceSoapClient
                    s = criar_obj_web(0)

                    tb_retorno = s.frmProdutores_DefinirPadrao(wc_wregcliente, codproduto)
                Catch ex As Exception
                    confirmar = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If


        If confirmar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
        Else
            ' After the server confirms, every row is set to 0 and then the selected one to 1. For
            ' example, if row 3 was the default and row 7 is chosen, row 3 ends at 0 and row 7 at
            ' 1, so the table holds one default.
            For i As Int32 = 0 To tbProdutores.Rows.Count - 1
                With tbProdutores.Rows(i)
                    .Item("cod_padrao") = 0
                End With
            Next

            With tbProdutores.Rows(wn_linhadev(GridView1))
                .Item("cod_padrao") = 1
            End With

            tbProdutores.AcceptChanges()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form straight away, with no prompt.
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Saved under Me.Name so the next Load restores this layout.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
