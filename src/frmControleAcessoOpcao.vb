' Lets the user edit the per-option permissions of one access entry for one user, both taken from
' the rows selected in the frmControleAcesso and frmControleAcessoPrincipal grids. On load it
' fetches the options from the local service when wc_tipoacesso is "D", or otherwise from the SOAP
' service. It also keeps a copy of them so that edits can be detected. Confirming sends only the
' codes of denied options, and closing with unsaved edits asks the user first.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class frmControleAcessoOpcao

    Dim tbAcessoOpcao As New DataTable
    Dim tbCompara As New DataTable
    Dim wn_codigousuario As Integer
    Dim wn_codigoprincipal As Integer

    ''' <summary>
    ''' Adds the Win32 CS_NOCLOSE class style (&amp;H200), which disables the window's close box.
    ''' The form can then only be left through the confirm or exit buttons, which are the paths that
    ''' check for unsaved edits.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' Both codes must be read before carrega_datasets, because it passes them to the service.
    ''' </summary>
    Private Sub frmControleAcessoOpcao_Load(sender As Object, e As EventArgs) Handles Me.Load
        wn_codigousuario = frmControleAcesso.tbusuario.Rows(wn_linhadev(frmControleAcesso.GridView1))("codigo")
        wn_codigoprincipal = frmControleAcessoPrincipal.tbAcessoPrincipal.Rows(wn_linhadev(frmControleAcessoPrincipal.GridView1))("codigo")
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        Else
            If tbAcessoOpcao.Rows.Count = 0 Then
                mensagem("Atenção!", "Esta rotina não possui detalhamento de configuração.")
                Me.Dispose()
                Exit Sub
            Else
                ' This snapshot is what verifica_houve_alteracao compares against, so it must be
                ' taken after loading and before any edit.
                tbCompara = tbAcessoOpcao.Copy
            End If

        End If


    End Sub

    ''' <summary>
    ''' Returns False, after reporting the error, when the call throws or returns an empty table.
    ''' The grid is bound only on success.
    ''' </summary>
    Function carrega_datasets() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbAcessoOpcao = webservicelocal.dsLogin_usuario_acesso_configurar_opcao(wc_wregcliente, wn_codigousuario, wn_codigoprincipal)
            Else
                Dim DadosWeb As New webSyteLio.ServiceSoapClient
                DadosWeb = criar_obj_web(0)
                tbAcessoOpcao = DadosWeb.dsLogin_usuario_acesso_configurar_opcao(wc_wregcliente, wn_codigousuario, wn_codigoprincipal)
            End If
            fechar_aguardando()
            If tb_Vazia(tbAcessoOpcao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If
            AcessoopcaoBindingSource.DataSource = tbAcessoOpcao
            carrega_datasets = True
        Catch erro As Exception
            fechar_aguardando()
            erro_comum(erro.Message)
            carrega_datasets = False
        End Try
    End Function

    ''' <summary>
    ''' Any failure leaves the form open. It is disposed only when nothing changed or the save
    ''' succeeded.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbResposta As New DataTable
        Dim vn_linha As Integer
        Dim tbAcessoOpcaoNovo As New DataTable
        Dim vf_ok As Boolean = True

        ' Commits any pending grid edit into tbAcessoOpcao. Without this, the last change would
        ' not be compared or sent.
        AcessoopcaoBindingSource.EndEdit()
        If verifica_houve_alteracao() Then
            'somente chama o BD para salvar se houve alteração.
            tbAcessoOpcaoNovo.TableName = "acesso"
            tbAcessoOpcaoNovo.Columns.Add("codigo", GetType(Integer))
            ' Example: options 1, 2 and 3 with permitir True, False and False produce a table
            ' holding only the codes 2 and 3.
            For vn_linha = 0 To tbAcessoOpcao.Rows.Count - 1
                If tbAcessoOpcao.Rows(vn_linha)("permitir") = False Then 'apenas envia as opcoes que estao com permissao FALSE
                    tbAcessoOpcaoNovo.Rows.Add()
                    With tbAcessoOpcaoNovo.Rows(tbAcessoOpcaoNovo.Rows.Count - 1)
                        .Item("codigo") = tbAcessoOpcao.Rows(vn_linha)("codigo")
                    End With
                End If
            Next

            tbAcessoOpcaoNovo.AcceptChanges()
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbResposta = webservicelocal.frmControleAcessoOpcao_salvar(wc_wregcliente, wn_codigousuario, wn_codigoprincipal, tbAcessoOpcaoNovo)
                Catch erro As Exception
                    vf_ok = False
                Finally
                    fechar_aguardando()
                End Try

            Else
                Try
                    exibir_aguardando()
                    Dim DadosWeb As New webSyteLio.ServiceSoapClient
                    DadosWeb = criar_obj_web(0)
                    tbResposta = DadosWeb.frmControleAcessoOpcao_salvar(wc_wregcliente, wn_codigousuario, wn_codigoprincipal, tbAcessoOpcaoNovo)
                Catch erro As Exception
                    vf_ok = False
                Finally
                    fechar_aguardando()
                End Try

            End If
            If vf_ok = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If
            ' The response is expected to have at least one row whose "vf" flag reports success;
            ' "mensagem" is shown when it is False.
            If tbResposta.Rows(0)("vf") = False Then
                erro_comum(tbResposta.Rows(0)("mensagem"))
                Exit Sub
            End If


        End If


        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes at once when nothing changed, and otherwise only after the user confirms discarding
    ''' the edits.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If verifica_houve_alteracao() Then
            If confirma("Sair", "Deseja sair das configurações sem salvar ?", True) Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Compares the two tables row by row, by index, which relies on tbCompara keeping the row
    ''' order of the table it was copied from. It returns True at the first difference in
    ''' "permitir".
    ''' </summary>
    Function verifica_houve_alteracao() As Boolean
        verifica_houve_alteracao = False
        Dim vn_linha As Integer
        For vn_linha = 0 To tbAcessoOpcao.Rows.Count - 1
            If tbAcessoOpcao.Rows(vn_linha)("permitir") <> tbCompara.Rows(vn_linha)("permitir") Then
                verifica_houve_alteracao = True
                Exit Function
            End If
        Next
    End Function

End Class
