' Shows and manages the movement entries of the prospect selected in frmProspeccao's grid. On load
' it takes that prospect's "chave" and fetches its movements and the user list. The fetch goes
' either through webservicelocal or a SOAP client, depending on wc_tipoacesso, and both tables are
' bound to the grid's binding sources. Nav links open the include and alter dialogs, delete a row
' on the server and then locally, print the grid, toggle row wrapping and close the form, while
' two buttons save or remove the stored grid layout.
Imports DevExpress.XtraEditors.Controls
Imports System.ServiceModel
Imports System.ServiceModel.Description
Public Class frmProspeccaoMovimento

    ''' <summary>
    ''' Replaced, not just filled, by carrega_dataset, so ProspectBindingSource is pointed at it
    ''' only after the fetch.
    ''' </summary>
    Public tbMovimento As New DataTable
    Dim tbUsuarios As New DataTable
    Dim wn_codigoproposta As Integer
    ''' <summary>
    ''' Value that the next quebrar_linhas call gives to RowAutoHeight; Load sets it True, so the
    ''' first call turns wrapping on and each later call flips it.
    ''' </summary>
    Dim wl_quebra As Boolean

    Private Sub frmProspeccaoMovimento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        wl_quebra = True

        ' Needs a valid selected row in frmProspeccao's grid when this form opens, since its
        ' "chave" selects which movements are loaded.
        With frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
            wn_codigoproposta = .Item("chave")
        End With

        ' carrega layout se já tiver salvo
        carregar_layout_grid(GridView1, Me.Name)

        ' carrega tabelas
        If (carrega_dataset() = False) Then
            ' When loading fails the form disposes itself instead of showing an empty grid.
            Me.Dispose()
            Exit Sub
        Else
            quebrar_linhas()
        End If

    End Sub

    Function carrega_dataset() As Boolean

        ' Old rows are cleared, then both tables are replaced by what the server returns.
        tbMovimento.Rows.Clear()
        tbUsuarios.Rows.Clear()

        carrega_dataset = True

        Try

            ' exibe animacao
            exibir_aguardando()

            ' Access type "D" uses the local service object; any other type uses the SOAP client
            ' built by criar_obj_web(0).
            If (wc_tipoacesso = "D") Then
                tbMovimento = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "prospect", "codigo", "chaveproposta", wn_codigoproposta)
                tbUsuarios = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "codigo", "")
            Else
                Dim wws As New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                tbMovimento = wws.carrega_cadastro_padrao_int(wc_wregcliente, "prospect", "codigo", "chaveproposta", wn_codigoproposta)
                tbUsuarios = wws.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "codigo", "")
            End If

            ' desativa animação
            fechar_aguardando()

            ' se não carregou informa
            If (tb_Vazia(tbMovimento)) Or (tb_Vazia(tbUsuarios)) Then
                ' Returning False here makes Load dispose the form.
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after both tables passed the emptiness check.
            UsuariosBindingSource.DataSource = tbUsuarios

            ProspectBindingSource.DataSource = tbMovimento

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        frmProspeccaoMovimentoIncluir.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub

        frmProspeccaoMovimentoAlterar.ShowDialog()

        GridView1.RefreshData()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub

        Dim wc_linha As String = ""
        Dim wn_cod As Integer
        Dim wl_conexao As Boolean

        ' The confirmation text uses the trimmed first 30 characters of the description plus
        ' "...", so a 50-character description shows its first 30 then "...".
        With tbMovimento.Rows(wn_linhadev(GridView1))
            wc_linha = Trim(Mid(.Item("descricao"), 1, 30)) & "..."
        End With

        If (confirma("Excluir", "Pode excluir o movimento: " + wc_linha + " ?", True) = False) Then Exit Sub

        ' codigo da linha a ser excluida
        wn_cod = (tbMovimento.Rows(wn_linhadev(GridView1))("codigo"))
        ' Becomes False only if the service call throws, which separates a connection failure from
        ' a refusal reported inside the returned table.
        wl_conexao = True

        Dim tbexcluido As New DataTable

        If (wc_tipoacesso = "D") Then

            Try
                exibir_aguardando()
                tbexcluido = webservicelocal.frmProspect_ExcluirMovimento(wc_wregcliente, wn_cod)
            Catch ex As Exception
                wl_conexao = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim wws As New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                tbexcluido = wws.frmProspect_ExcluirMovimento(wc_wregcliente, wn_cod)
            Catch ex As Exception
                wl_conexao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' caso tenha problema 
        If (wl_conexao = False) Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' caso a exclusao tenha dado erro 
        If (tbexcluido.Rows(0)("vf") = False) Then
            ' caso ocorrer erro na exclusao, informa o usuário
            erro_comum(tbexcluido.Rows(0)("mensagem"))
            ' The server reply's first row carries the "vf" success flag and the "mensagem" text
            ' shown to the user.
            Exit Sub
        End If

        ' remove a linha excluida
        tbMovimento.Rows(wn_linhadev(GridView1)).Delete()
        ' The local row is removed only after the server confirmed; AcceptChanges drops it from
        ' the table rather than leaving it marked Deleted.
        tbMovimento.AcceptChanges()


    End Sub

    Private Sub NavImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavImprimir.LinkClicked

        ' faz o nome que ficará no page header
        Dim wc_nome As String = ""

        With frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
            wc_nome = .Item("clientes_nome") & " - " & .Item("descricaoseguro")
        End With

        ' The printed title joins the client name and insurance description from the parent grid's
        ' selected row.
        botao_imprimir(GridControl1, GridView1, "Movimentação de Prospecção - " & wc_nome, True)

    End Sub

    Private Sub navLinhas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLinhas.LinkClicked
        quebrar_linhas()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form; changes are not saved here.
        Me.Dispose()
    End Sub

    Function quebrar_linhas() As Boolean

        ' The result is always True.
        quebrar_linhas = True

        ' permite quebra linhas
        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RefreshData()
        ' Flipped after applying, so the next click reverses the current wrapping.
        wl_quebra = Not wl_quebra

    End Function

    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form name, the same key carregar_layout_grid reads at
        ' load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
