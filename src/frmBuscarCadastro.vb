''' <summary>
''' A customer search dialog. The user checks customer types in a combo, enters search text, and the
''' form fetches matching rows and binds them to the main grid. When stClienteSeleciona carries a
''' relationship code, a wider layout shows a second grid filled with that customer's relationships.
''' Choosing a row in either grid copies its fields into stClienteSeleciona, marks it confirmed and
''' disposes the form. Every search first runs inicializa_variavies_tipo, so the seven type fields
''' match the current checks before filtrar_clientes sends them.
''' </summary>
Public Class frmBuscarCadastro

    ''' <summary>
    ''' inicializa_variavies_tipo fills these seven fields. Each one holds its position number (1 to
    ''' 7) when the matching combo item is checked, or 0 otherwise, and all seven are passed to the
    ''' search service.
    ''' </summary>
    Dim wn_codtipo1 As Integer
    Dim wn_codtipo2 As Integer
    Dim wn_codtipo3 As Integer
    Dim wn_codtipo4 As Integer
    Dim wn_codtipo5 As Integer
    Dim wn_codtipo6 As Integer
    Dim wn_codtipo7 As Integer
    ''' <summary>
    ''' tbCliente backs the main grid and tbRelacionamentos backs the relationship grid. Each is
    ''' replaced by the table the service returns, and grid row indexes are applied directly to
    ''' these tables' Rows.
    ''' </summary>
    Dim tbCliente As New DataTable()
    Dim tbRelacionamentos As New DataTable()

    Private Sub frmBuscarCadastro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A relationship code of zero hides the relationship panel and uses the narrow 580-wide
        ' size. Any other code widens the form to 870 so the panel fits.
        If stClienteSeleciona.codclirelaciona = 0 Then
            fraRelacionamentos.Visible = False
            Me.Size = New Point(580, 635)
            Me.CenterToParent()
        Else
            fraRelacionamentos.Visible = True
            Me.Size = New Point(870, 635)
            Me.CenterToParent()
        End If

        'inicializa variavies tipo de cliente
        DsCliente.clientes.Rows.Clear()

        CheckedComboBoxEdit1.Properties.Items.Clear()
        Dim coluna As Integer
        Dim dr As DataRow
        ' Adds one combo item per row of a_tipocliente, in table order. An item's position later
        ' decides its type number, so position 0 becomes type 1.
        For coluna = 0 To frmInicial.dsInicial.Tables("a_tipocliente").Rows.Count - 1

            dr = frmInicial.dsInicial.Tables("a_tipocliente").Rows(coluna)

            CheckedComboBoxEdit1.Properties.Items.Add(dr.Item("descricao"))

            ' With buscatodos set, every type starts checked. Otherwise only the first item starts
            ' checked.
            If stClienteSeleciona.buscatodos Then
                CheckedComboBoxEdit1.Properties.Items(coluna).CheckState = CheckState.Checked
            Else
                If coluna = 0 Then
                    CheckedComboBoxEdit1.Properties.Items(coluna).CheckState = CheckState.Checked
                Else
                    CheckedComboBoxEdit1.Properties.Items(coluna).CheckState = CheckState.Unchecked
                End If
            End If
            dr = Nothing
        Next

        ' Relationships are fetched under the same condition that makes their panel visible.
        If Not stClienteSeleciona.codclirelaciona = 0 Then
            Me.carrega_dataset()
        End If

        navNovoCadastro.Visible = stClienteSeleciona.novocadastro

    End Sub

    ''' <summary>
    ''' Fetches the relationships of stClienteSeleciona.codclirelaciona. It uses the local service
    ''' object when wc_tipoacesso is "D", or a SOAP client from Rotinas.criar_obj_web otherwise,
    ''' then binds the result to the second grid. It returns False after showing an error when
    ''' tb_Vazia reports the table empty or when the call throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        tbRelacionamentos.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRelacionamentos = webservicelocal.dsCliente_relacionamentos_dados_completos(wc_wregcliente, stClienteSeleciona.codclirelaciona)
            Else
                Dim wc_servico As New webSyteLio.ServiceSoapClient
                wc_servico = Rotinas.criar_obj_web(0)
                tbRelacionamentos = wc_servico.dsCliente_relacionamentos_dados_completos(wc_wregcliente, stClienteSeleciona.codclirelaciona)
            End If
            Call fechar_aguardando()

            ' caso ocorra erros na leitura da string e também do banco de dados
            If tb_Vazia(tbRelacionamentos) Then
                erro_comum("Não foi possível carregar Relacionamentos.")
                Return False
            End If

            ClientesBindingSource1.DataSource = tbRelacionamentos

            Return True

        Catch ex As Exception
            ' The waiting indicator is also closed on the error path, so it does not stay on
            ' screen after a failed call.
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev gives the selected row index, which is used directly on tbCliente's rows. On
        ' success the form is disposed, and the caller reads the choice from stClienteSeleciona.
        If selecionar_cliente_relacionamento(tbCliente, wn_linhadev(GridView1)) Then
            Me.Dispose()
        End If

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If selecionar_cliente_relacionamento(tbCliente, wn_linhadev(GridView1)) Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The relationship grid selects on a single click, while the main grid needs a double-click or
    ''' the Selecionar link.
    ''' </summary>
    Private Sub GridView2_Click(sender As Object, e As EventArgs) Handles GridView2.Click

        If Not linha_valida(GridView2) Then
            Exit Sub
        End If

        If selecionar_cliente_relacionamento(tbRelacionamentos, wn_linhadev(GridView2)) Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen row into stClienteSeleciona. The document fields (cpf, birth, sex, civil
    ''' status, RG) are filled only when codpessoa is 1; for other values they keep their earlier
    ''' contents. A null birth or RG date becomes 01/01/1800. Sets confirma and always returns True,
    ''' so every caller disposes the form after selecting.
    ''' </summary>
    Public Function selecionar_cliente_relacionamento(tbSelecao As DataTable, wn_linha As Integer) As Boolean

        Dim dr As DataRow

        dr = tbSelecao.Rows(wn_linha)

        stClienteSeleciona.codcli = dr.Item("codcli")
        stClienteSeleciona.nome = dr.Item("nome")
        stClienteSeleciona.codtipo = dr.Item("codtipo")
        stClienteSeleciona.codpessoa = dr.Item("codpessoa")

        If dr.Item("codpessoa") = 1 Then
            stClienteSeleciona.cpfcnpj = dr.Item("cpf")
            If IsDBNull(dr.Item("nascimento")) Then
                stClienteSeleciona.nascimento = CDate("01/01/1800")
            Else
                stClienteSeleciona.nascimento = CDate(dr.Item("nascimento"))
            End If
            stClienteSeleciona.codsexo = dr.Item("codsexo")
            stClienteSeleciona.codecivil = dr.Item("codecivil")
            stClienteSeleciona.rgnumero = dr.Item("rg_numero")
            stClienteSeleciona.rgorgao = dr.Item("rg_orgao")
            If IsDBNull(dr.Item("rg_data")) Then
                stClienteSeleciona.rgdata = CDate("01/01/1800")
            Else
                stClienteSeleciona.rgdata = CDate(dr.Item("rg_data"))
            End If
        End If

        stClienteSeleciona.confirma = True

        dr = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Opens the customer form in insert mode with codcli 0 and the current selection's type,
    ''' passing settings through the shared stCliente. Disposing the default frmClientes instance
    ''' first makes ShowDialog work on a fresh instance.
    ''' </summary>
    Private Sub navNovoCadastro_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovoCadastro.LinkClicked

        stCliente.codcli = 0
        stCliente.codtipo = stClienteSeleciona.codtipo
        stCliente.confirma = False
        stCliente.operacao = "I"
        stCliente.botaosalvar = True
        stCliente.sairdireto = False

        frmClientes.Dispose()
        frmClientes.ShowDialog()

        If stCliente.confirma Then
            ' Search type 23 with the new code lists the customer just saved, within the types checked.
            inicializa_variavies_tipo()
            filtrar_clientes(23, "", stCliente.codcli, Today, Today)
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only Enter triggers a search. Empty trimmed text runs search type 21 with no text; any other
    ''' text runs type 22 with that text.
    ''' </summary>
    Private Sub ButtonEdit1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonEdit1.KeyPress

        If e.KeyChar <> Chr(13) Then
            Exit Sub
        End If

        ButtonEdit1.Text = Trim(ButtonEdit1.Text)

        If ButtonEdit1.Text = "" Then
            inicializa_variavies_tipo()
            filtrar_clientes(21, "", 0, Today, Today)
            Exit Sub
        End If

        ' This test always passes here, because every key other than Enter has already returned.
        If e.KeyChar = Chr(13) Then
            inicializa_variavies_tipo()
            filtrar_clientes(22, ButtonEdit1.Text, 0, Today, Today)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The button runs search type 1 and needs at least three characters after trimming. For
    ''' example, "ab" is rejected with a message, while "abc" searches.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick

        ButtonEdit1.Text = Trim(ButtonEdit1.Text)

        If Len(ButtonEdit1.Text) < 3 Then
            mensagem("Atenção!", "Você deve informar pelo menos 3 caracteres para a busca.")
            Exit Sub
        End If

        inicializa_variavies_tipo()
        filtrar_clientes(1, ButtonEdit1.Text, 0, Today, Today)

    End Sub

    ''' <summary>
    ''' Sends the search type, text, code, date range, the seven type flags and the producer code to
    ''' the service, choosing the local or SOAP path the same way as carrega_dataset. Every caller
    ''' here passes Today for both dates. Returns False with an error on an empty result or an
    ''' exception.
    ''' </summary>
    Public Function filtrar_clientes(wn_tipo As Integer, wc_descricao As String, wn_codigo As Integer, wd_data1 As Date, wd_data2 As Date) As Boolean

        tbCliente.Rows.Clear()

        ' The producer code is read before the waiting indicator opens, so a failure here is not
        ' caught by the Try block below.
        Dim coduser As Integer = codigo_produtor_para_busca_inicial()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCliente = webservicelocal.dsCliente_clientes_busca_detalhada(wc_wregcliente, wn_tipo, wc_descricao, wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, coduser)
            Else
                Dim wc_servico As New webSyteLio.ServiceSoapClient
                wc_servico = Rotinas.criar_obj_web(0)
                tbCliente = wc_servico.dsCliente_clientes_busca_detalhada(wc_wregcliente, wn_tipo, wc_descricao, wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, coduser)
            End If
            Call fechar_aguardando()

            ' caso ocorra erros na leitura da string e também do banco de dados
            If tb_Vazia(tbCliente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ClientesBindingSource.DataSource = tbCliente

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Resets all seven flags, then sets one flag per checked item from its position. For example,
    ''' items 0 and 2 checked give wn_codtipo1 = 1 and wn_codtipo3 = 3, with the rest 0. Items past
    ''' position 6 match no Case and are ignored.
    ''' </summary>
    Public Function inicializa_variavies_tipo() As Boolean

        wn_codtipo1 = 0
        wn_codtipo2 = 0
        wn_codtipo3 = 0
        wn_codtipo4 = 0
        wn_codtipo5 = 0
        wn_codtipo6 = 0
        wn_codtipo7 = 0

        Dim coluna As Integer
        Dim ck As DevExpress.XtraEditors.Controls.CheckedListBoxItem

        For coluna = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1

            ck = CheckedComboBoxEdit1.Properties.Items(coluna)

            If ck.CheckState = CheckState.Checked Then
                Select Case coluna
                    Case Is = 0
                        wn_codtipo1 = 1
                    Case Is = 1
                        wn_codtipo2 = 2
                    Case Is = 2
                        wn_codtipo3 = 3
                    Case Is = 3
                        wn_codtipo4 = 4
                    Case Is = 4
                        wn_codtipo5 = 5
                    Case Is = 5
                        wn_codtipo6 = 6
                    Case Is = 6
                        wn_codtipo7 = 7
                End Select
            End If

            ck = Nothing

        Next

        ' With nothing checked, the search falls back to type 1. The first item is re-checked so
        ' the combo shows the filter that was actually sent.
        If wn_codtipo1 = 0 And wn_codtipo2 = 0 And wn_codtipo3 = 0 And wn_codtipo4 = 0 And
            wn_codtipo5 = 0 And wn_codtipo6 = 0 And wn_codtipo7 = 0 Then
            wn_codtipo1 = 1
            CheckedComboBoxEdit1.Properties.Items(0).CheckState = CheckState.Checked
        End If

        Return True

    End Function

    Private Sub ButtonEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonEdit1.EditValueChanged

    End Sub

End Class
