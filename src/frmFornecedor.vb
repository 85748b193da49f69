' Lists suppliers in a grid and lets the user pick one, add, edit or delete one, open tickets for
' it, or open its digital files. Each loader fills tbfornecedor from the server and rebinds
' FornecedorBindingSource. When wc_tipoacesso is "D" the data comes through webservicelocal;
' otherwise it comes through a SOAP client. The shared stFornecedor structure sets which
' navigation links appear on load, and it carries the chosen code and name back to the caller.
' Maintenance dialogs report success through stFornecedor.confirma, and after that only the
' affected record is reloaded. The window has no close box, so every exit goes through Dispose.
Imports System.Windows.Forms

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Public Class frmFornecedor
    ''' <summary>
    ''' Each loader replaces this field with the table the server returns, so row indexes taken from
    ''' the grid must always be applied to the current table, never to a copy kept earlier.
    ''' </summary>
    Public tbfornecedor As New DataTable
    '-------------------------------------------------------------------------
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    '-------------------------------------------------------------------------
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' Starting from the base parameters keeps every style the form already has. The OR
            ' only adds the no-close bit, the Win32 CS_NOCLOSE class style, so the title bar close
            ' box disappears and the form must be left through its own links.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    '-------------------------------------------------------------------------
    Private Sub frmFornecedor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The grid and this form's name are handed over before any data is loaded.
        carregar_layout_grid(GridView1, Me.Name)
        '-------------
        TextEdit1.Text = ""
        '--------------------
        If stFornecedor.somenteselecionar Then
            ' Selection-only mode: the user may pick a supplier or add a new one, and every link
            ' that changes or inspects an existing record is hidden.
            navSelecionar.Visible = True
            navIncluir.Visible = True
            navEditar.Visible = False
            navExcluir.Visible = False
            navIncluirChamados.Visible = False
            navChamadosFornecedor.Visible = False
            navDigital.Visible = False
        Else
            ' In full mode every management link is shown, and the select link appears only when
            ' the caller asked for it through mostrarelecionar.
            navSelecionar.Visible = stFornecedor.mostrarelecionar
            navIncluir.Visible = True
            navEditar.Visible = True
            navExcluir.Visible = True
            navIncluirChamados.Visible = True
            navChamadosFornecedor.Visible = True
            navDigital.Visible = True
        End If
        '---------
        If stFornecedor.somenteselecionar And stFornecedor.permitirindefinido Then
            ' The shortcut for the INDEFINIDO supplier needs both flags. Selection-only mode alone
            ' is not enough unless permitirindefinido is also set.
            navSelecionarIndefinido.Visible = True
        Else
            navSelecionarIndefinido.Visible = False
        End If
        '-----------------
        If carrega_dataset() = False Then
            ' A failed initial load disposes the form while it is still loading, so the caller's
            ' dialog returns without stFornecedor.confirma having been set here.
            Me.Dispose()
        Else
            liberar_bloquear_botoes(NavBarControl1)
        End If
    End Sub
    '-------------------------------------------------------------------------
    Public Function carrega_dataset() As Boolean
        '--------------------------
        tbfornecedor.Rows.Clear()
        '------------------------------
        Try
            ' The Rows.Clear above empties the table the grid is currently bound to, so if this
            ' load fails or throws, the grid is left empty rather than showing stale rows.
            exibir_aguardando()
            ' Access type "D" calls the webservicelocal object directly; any other value goes
            ' through the SOAP web service.
            If wc_tipoacesso = "D" Then
                ' Rows are fetched only when mostrartodos is set. Otherwise the cleared table
                ' stays in place and the form opens empty until the user searches or clicks the
                ' all-suppliers link.
                If stFornecedor.mostrartodos Then tbfornecedor = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "fornecedor", "fantasia", "")
            Else
                Dim frel As New webSyteLio.ServiceSoapClient
                ' The service call goes through the client returned by criar_obj_web(0).
                frel = criar_obj_web(0)
                If stFornecedor.mostrartodos Then tbfornecedor = frel.carrega_cadastro_padrao(wc_wregcliente, "fornecedor", "fantasia", "")
            End If
            '----------------------
            fechar_aguardando()
            '------------------
            If stFornecedor.mostrartodos Then
                ' An empty result counts as a failure only when a full list was requested, because
                ' without mostrartodos an empty table is the expected result.
                If tb_Vazia(tbfornecedor) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If
            End If
            '-----------------
            FornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            ' Any exception, for example from the service call, is shown to the user and reported
            ' as a load failure.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '-------------------------------------------------------------------------
    Public Function carrega_dataset_codigo(ByVal wn_codigo As Integer) As Boolean
        '--------------------------
        tbfornecedor.Rows.Clear()
        '------------------------------
        Try
            exibir_aguardando()
            '------------------------------
            If wc_tipoacesso = "D" Then
                ' Fetches only the rows whose codigo equals wn_codigo. After an insert or edit,
                ' the grid therefore shows just the record that was saved, not the whole list.
                tbfornecedor = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", wn_codigo)
            Else
                Dim frel As New webSyteLio.ServiceSoapClient
                frel = criar_obj_web(0)
                tbfornecedor = frel.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", wn_codigo)
            End If
            '----------------------
            fechar_aguardando()
            '----------------------
            If tb_Vazia(tbfornecedor) Then
                ' An empty result is reported as a server failure, including the case where no
                ' supplier has that code.
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '-----------------
            FornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '-------------------------------------------------------------------------
    Public Function carrega_dataset_indefinido() As Boolean
        '--------------------------
        tbfornecedor.Rows.Clear()
        '------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Asks for the rows whose bit column indefinido is True, which normally yields the
                ' placeholder INDEFINIDO supplier.
                tbfornecedor = webservicelocal.carrega_cadastro_padrao_bit(wc_wregcliente, "fornecedor", "codigo", "indefinido", True)
            Else
                Dim frel As New webSyteLio.ServiceSoapClient
                frel = criar_obj_web(0)
                tbfornecedor = frel.carrega_cadastro_padrao_bit(wc_wregcliente, "fornecedor", "codigo", "indefinido", True)
            End If
            '----------------------
            fechar_aguardando()
            '----------------------
            If tb_Vazia(tbfornecedor) Then
                ' An empty result also shows the server-failure message, so the caller may see
                ' that message before its own "not registered" notice.
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '-----------------
            FornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '-------------------------------------------------------------------------
    Public Function carrega_dataset_todos() As Boolean
        '--------------------------
        tbfornecedor.Rows.Clear()
        '------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Same query as the mostrartodos branch of carrega_dataset, but run
                ' unconditionally, so here an empty list is always an error.
                tbfornecedor = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "fornecedor", "fantasia", "")
            Else
                Dim frel As New webSyteLio.ServiceSoapClient
                frel = criar_obj_web(0)
                tbfornecedor = frel.carrega_cadastro_padrao(wc_wregcliente, "fornecedor", "fantasia", "")
            End If
            '----------------------
            fechar_aguardando()
            '----------------------
            If tb_Vazia(tbfornecedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '-----------------
            FornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '-------------------------------------------------------------------------
    Public Function carrega_dataset_partenome(ByVal wc_partenome As String) As Boolean
        '--------------------------
        tbfornecedor.Rows.Clear()
        '------------------------------
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The server matches wc_partenome against the supplier names; the match rule is
                ' not applied on this side.
                tbfornecedor = webservicelocal.dsFornecedor_fornecedor_partenome(wc_wregcliente, wc_partenome)
            Else
                Dim frel As New webSyteLio.ServiceSoapClient
                frel = criar_obj_web(0)
                tbfornecedor = frel.dsFornecedor_fornecedor_partenome(wc_wregcliente, wc_partenome)
            End If
            '----------------------
            fechar_aguardando()
            '----------------------
            If tb_Vazia(tbfornecedor) Then
                ' No match is reported with the same server-failure message. Because the bound
                ' table was cleared first, the grid ends up empty.
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '-----------------
            FornecedorBindingSource.DataSource = tbfornecedor
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '--------------------------------------------------------------------------
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 with operation "I" tells the maintenance dialog to create a record, and the
        ' dialog is expected to write the new code back into stFornecedor.codigo.
        stFornecedor.codigo = 0
        stFornecedor.operacao = "I"
        ' Resetting confirma means a dialog closed without saving causes no reload; only an
        ' explicit confirmation triggers carrega_dataset_codigo.
        stFornecedor.confirma = False
        stFornecedor.mostrarbotaosalvar = True
        '-------------------
        frmFornecedorManutencao.ShowDialog()
        '------------------------------------
        If stFornecedor.confirma Then carrega_dataset_codigo(stFornecedor.codigo)
    End Sub
    '--------------------------------------------------------------------
    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked
        ' linha_valida stops the handler when no usable grid row is focused, so the row index used
        ' below is valid.
        If Not linha_valida(GridView1) Then Exit Sub
        '--------------------------------
        If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
            ' The placeholder INDEFINIDO supplier is protected from edits here, in the
            ' double-click path, and from deletion and tickets further down.
            mensagem("Atenção!", "Fornecedor INDEFINIDO não pode ser alterado.")
            Exit Sub
        End If
        '--------------
        stFornecedor.codigo = tbfornecedor.Rows(wn_linhadev(GridView1))("codigo")
        stFornecedor.operacao = "A"
        stFornecedor.confirma = False
        stFornecedor.mostrarbotaosalvar = True
        '-------------------
        frmFornecedorManutencao.ShowDialog()
        '------------------------------------
        If stFornecedor.confirma Then carrega_dataset_codigo(stFornecedor.codigo)
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        '--------------------------------
        If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
            mensagem("Atenção!", "Fornecedor INDEFINIDO não pode ser excluido.")
            Exit Sub
        End If
        '-------------------------------------------------------------------
        Dim row As DataRow = tbfornecedor.Rows(wn_linhadev(GridView1))
        '------------------------------------------------------------
        If Not confirma("Excluir", "Pode excluir fornecedor " & row("fantasia") & " ?", True) Then Exit Sub
        '------------------------------------------------------------
        Dim wid As Integer = row("codigo")
        ' cabeles becomes False only when the service call throws. Finally hides the wait
        ' indicator whether or not the call succeeded.
        Dim cabeles As Boolean = True
        '--------------------------------------
        Dim tbi As New DataTable
        '--------------------
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The server returns a one-row table whose vf column tells whether the delete
                ' happened and whose mensagem column explains a refusal.
                tbi = webservicelocal.web_excluir_registro(wc_wregcliente, "fornecedor", "codigo", wid)
            Catch ex As Exception
                cabeles = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim frel As New webSyteLio.ServiceSoapClient
                frel = criar_obj_web(0)
                tbi = frel.web_excluir_registro(wc_wregcliente, "fornecedor", "codigo", wid)
            Catch ex As Exception
                cabeles = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '---------------------
        If Not cabeles Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        '-----------------
        If tbi.Rows(0)("vf") = False Then
            ' On a refusal the local row is kept, so the grid still matches the server.
            erro_comum(tbi.Rows(0)("mensagem"))
            Exit Sub
        End If
        '-----------------
        row.Delete()
        tbfornecedor.AcceptChanges()
        row = Nothing
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navIncluirChamados_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirChamados.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        '--------------------------------
        If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
            mensagem("Atenção!", "Não pode ser includio chamado para Fornecedor INDEFINIDO.")
            Exit Sub
        End If
        '------------------------
        stChamado.confirma = False
        ' Every value the ticket dialog needs is written into the shared stChamado before it
        ' opens. confirma is reset so the dialog alone decides whether a ticket was saved.
        stChamado.nomeform = Me.Name
        stChamado.descricao = "FORNECEDOR: " & Trim(tbfornecedor.Rows(wn_linhadev(GridView1))("fantasia"))
        ' cod_tipo 6 is set together with the FORNECEDOR type description.
        stChamado.cod_tipo = 6
        ' For a new ticket the supplier code is placed in cod_cliente, while the ticket list below
        ' receives it in cod_fornecedor.
        stChamado.cod_cliente = tbfornecedor.Rows(wn_linhadev(GridView1))("codigo")
        stChamado.descricao_tipo = "FORNECEDOR"
        '-------------------------
        frmChamadosIncluir.ShowDialog()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navChamadosFornecedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navChamadosFornecedor.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        '--------------------------------
        If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
            mensagem("Atenção!", "Não existem chamados para Fornecedor INDEFINIDO.")
            Exit Sub
        End If
        '-----------------
        '--------------------------------
        stChamado.cod_cliente = 0
        stChamado.cod_fornecedor = tbfornecedor.Rows(wn_linhadev(GridView1))("codigo")
        stChamado.sovisualizar = True
        '---------------------------
        frmChamados.ShowDialog()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        ' Unlike the other row actions there is no INDEFINIDO check here, so the placeholder
        ' supplier can also have digital files.
        If Not linha_valida(GridView1) Then Exit Sub
        '---------------
        If Not configura_pastas_digitais() Then Exit Sub
        '--------------------------
        stDigital.label1 = "FORNECEDOR"
        stDigital.label2 = tbfornecedor.Rows(wn_linhadev(GridView1))("fantasia")
        stDigital.origem = 13
        stDigital.codorigem = tbfornecedor.Rows(wn_linhadev(GridView1))("codigo")
        '----------
        frmDigital.ShowDialog()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navTodos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTodos.LinkClicked
        ' Reloads the full list regardless of mostrartodos, and any error is shown inside the
        ' loader.
        carrega_dataset_todos()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' The form closes only on a successful pick. A refused INDEFINIDO row or no focused row
        ' leaves it open.
        If selecionar_fornecedor() Then
            Me.Dispose()
        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Sub navSelecionarIndefinido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarIndefinido.LinkClicked
        ' The return value is not checked; an empty table is caught by the row count test below.
        carrega_dataset_indefinido()
        '-----------------------------
        If tbfornecedor.Rows.Count = 0 Then
            mensagem("Atenção!", "Fornecedor INDEFINIDO não cadastrado.")
            Exit Sub
        End If
        '-------------
        With tbfornecedor.Rows(wn_linhadev(GridView1))
            ' selecionar_fornecedor is bypassed here, so permitirindefinido is not checked again.
            ' The link is only visible when that flag was set at load time.
            stFornecedor.confirma = True
            stFornecedor.codigo = .Item("codigo")
            stFornecedor.fantasia = .Item("fantasia")
        End With
        '----------------
        Me.Dispose()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' mostrarelecionar decides what a double-click does: with it, the focused row is picked
        ' and the form closes; without it, the same edit flow as the edit link runs.
        If stFornecedor.mostrarelecionar Then
            If selecionar_fornecedor() Then Me.Dispose()
        Else
            If Not linha_valida(GridView1) Then Exit Sub
            '--------------------------------
            If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
                mensagem("Atenção!", "Fornecedor INDEFINIDO não pode ser alterado.")
                Exit Sub
            End If
            '--------------
            stFornecedor.codigo = tbfornecedor.Rows(wn_linhadev(GridView1))("codigo")
            ' Same setup as the edit link, and it again reloads just the edited record when the
            ' dialog confirms.
            stFornecedor.operacao = "A"
            stFornecedor.confirma = False
            stFornecedor.mostrarbotaosalvar = True
            '-------------------
            frmFornecedorManutencao.ShowDialog()
            '------------------------------------
            If stFornecedor.confirma Then carrega_dataset_codigo(stFornecedor.codigo)
        End If
    End Sub
    '--------------------------------------------------------------------------
    Public Function selecionar_fornecedor() As Boolean
        ' Returns False without a message when no valid row is focused, so callers simply keep the
        ' form open.
        If Not linha_valida(GridView1) Then Return False
        '----------------------------------------------
        If tbfornecedor.Rows(wn_linhadev(GridView1))("indefinido") Then
            ' An INDEFINIDO row can be picked only when the caller allowed it. For example, with
            ' permitirindefinido False the user sees the warning and nothing is written to
            ' stFornecedor.
            If stFornecedor.permitirindefinido = False Then
                mensagem("Atenção!", "Fornecedor INDEFINIDO não pode ser selecionado para esta operação.")
                Return False
            End If
        End If
        '-------------
        With tbfornecedor.Rows(wn_linhadev(GridView1))
            ' confirma, codigo and fantasia are the values the caller reads after this form
            ' closes, so all three are written together.
            stFornecedor.confirma = True
            stFornecedor.codigo = .Item("codigo")
            stFornecedor.fantasia = .Item("fantasia")
        End With
        '----------------
        Return True
    End Function
    '-------------------------------------------------------------------------
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' With the close box removed, this link and the successful selections are the ways the
        ' form disposes itself.
        Me.Dispose()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The button and the Enter key in TextEdit1 run the same name search.
        filtrar_parte_nome_fornecedor()
    End Sub
    '--------------------------------------------------------------------------
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Only Enter starts a search; other keys keep their normal editing behaviour.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_parte_nome_fornecedor()
        End If
    End Sub
    '-------------------------------------------------------------------------
    Public Function filtrar_parte_nome_fornecedor()
        ' Blank or whitespace-only text returns False without touching the server, so the current
        ' grid contents stay as they are.
        If Trim(TextEdit1.Text) = "" Then
            Return False
        End If
        '----------------
        TextEdit1.Text = Trim(TextEdit1.Text)
        ' The trimmed text is written back into the box before searching, so the box shows exactly
        ' what was sent to the server.
        carrega_dataset_partenome(TextEdit1.Text)
        Return True
    End Function
End Class
