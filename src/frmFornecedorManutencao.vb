''' <summary>
''' Edits one supplier record together with its addresses, phones, internet entries and bank
''' accounts. On load it fetches the supplier's full record from a local service or a SOAP client,
''' depending on wc_tipoacesso. It binds the lookup tables directly and puts copies of the four
''' detail tables behind the grids. Each detail row is added or edited by opening a shared dialog
''' through a global row variable and operation flag. Saving checks the fields and sends a one-row
''' "fornecedor" table plus the four detail copies in a single call. On success it reports the saved
''' code back through stFornecedor and disposes the form.
''' </summary>
Public Class frmFornecedorManutencao
    ''' <summary>
    ''' True only while Load fills the controls, so the EditValueChanged and LostFocus handlers
    ''' ignore the changes made by Load itself.
    ''' </summary>
    Dim wl_primeira As Boolean
    Public dsFornecedorWeb As New DataSet
    ''' <summary>
    ''' Working copies of the detail tables from dsFornecedorWeb; the grids and dialogs edit these,
    ''' and these copies are what the save call sends.
    ''' </summary>
    Dim tbEndereco As New DataTable
    Dim tbFone As New DataTable
    Dim tbInternet As New DataTable
    ''' <summary>
    ''' Public, unlike the other detail copies; stContaLinha holds the row currently handed to
    ''' frmContaBancaria.
    ''' </summary>
    Public tbConta As New DataTable
    Public stContaLinha As DataRow
    Private Sub frmFornecedorManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the region code is 2, the address grid's "estado" column gets a different caption
        ' and a width of 75.
        If stRegiao.codigo = 2 Then
            GridView4.Columns.Item("estado").Caption = "Província"
            GridView4.Columns.Item("estado").Width = 75
        End If
        mascara_cpf_cnpj(txtCPF)
        mascara_cpf_cnpj(txtCNPJ)

        texto_frameCPF(fraCPF)
        texto_frameCNPJ(fraCNPJ)
        wl_primeira = True
        ' If loading fails, the form is disposed before any field is filled.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            ' Operation "I" starts a blank record dated today, with codpessoa 2 and the CNPJ frame
            ' shown; any other operation copies the supplier grid's current row.
            If stFornecedor.operacao = "I" Then
                txtFantasia.Text = ""
                txtRazao.Text = ""
                txtContato.Text = ""
                txtObs.Text = ""
                lblData.Text = format_data(Today)
                cmbPessoa.EditValue = 2
                txtCNPJ.Text = ""
                txtCPF.Text = ""
                fraCPF.Visible = False
                fraCNPJ.Visible = True
                txtDocumento.Text = ""
                txtResumo.Text = ""
            Else
                ' The row index comes from the caller's grid through wn_linhadev, so it assumes
                ' that grid still points at the supplier being edited.
                With frmFornecedor.tbfornecedor.Rows(wn_linhadev(frmFornecedor.GridView1))
                    txtFantasia.Text = .Item("fantasia")
                    txtRazao.Text = .Item("razao")
                    txtContato.Text = .Item("contato")
                    txtObs.Text = .Item("obs")
                    lblData.Text = format_data(.Item("datacadastro"))
                    cmbPessoa.EditValue = .Item("codpessoa")
                    ' codpessoa 2 shows and fills the CNPJ field, and any other value shows the
                    ' CPF field, matching posiciona_frame_pessoa.
                    If .Item("codpessoa") = 2 Then
                        txtCNPJ.Text = .Item("cnpj")
                        txtCPF.Text = ""
                        fraCPF.Visible = False
                        fraCNPJ.Visible = True
                    Else
                        txtCNPJ.Text = ""
                        txtCPF.Text = .Item("cpf")
                        fraCPF.Visible = True
                        fraCNPJ.Visible = False
                    End If
                    txtDocumento.Text = .Item("documento")
                    txtResumo.Text = .Item("resumo")
                End With
            End If
        End If
        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Returns False after showing an error when the call throws or returns no tables; on True,
    ''' every binding source on the form has a table.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Clears the old tables first, so a failed call leaves no stale rows from an earlier load.
        dsFornecedorWeb.Tables.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal; every other value builds a SOAP client
            ' through criar_obj_web(0). Both return the same dataset.
            If wc_tipoacesso = "D" Then
                dsFornecedorWeb = webservicelocal.dsFornecedor_fichacompleta(wc_wregcliente, stFornecedor.codigo)
            Else
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                webSyteLio = criar_obj_web(0)
                dsFornecedorWeb = webSyteLio.dsFornecedor_fichacompleta(wc_wregcliente, stFornecedor.codigo)
            End If

            fechar_aguardando()

            ' A dataset with no tables is treated as a server failure rather than an empty
            ' supplier.
            If dsFornecedorWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Lookup tables for the combo boxes are bound as they come, since they are only read.
            AbancoBindingSource.DataSource = dsFornecedorWeb.Tables("a_banco")
            AenderecoBindingSource.DataSource = dsFornecedorWeb.Tables("a_endereco")
            AfoneBindingSource.DataSource = dsFornecedorWeb.Tables("a_fone")
            AinternetBindingSource.DataSource = dsFornecedorWeb.Tables("a_internet")
            ApessoaBindingSource.DataSource = dsFornecedorWeb.Tables("a_pessoa")

            ' The detail tables are copied, so edits and deletions here do not touch
            ' dsFornecedorWeb.
            tbEndereco = dsFornecedorWeb.Tables("fornecedor_enderecos").Copy
            tbFone = dsFornecedorWeb.Tables("fornecedor_fones").Copy
            tbInternet = dsFornecedorWeb.Tables("fornecedor_internet").Copy
            tbConta = dsFornecedorWeb.Tables("fornecedor_contas").Copy

            FornecedorenderecosBindingSource.DataSource = tbEndereco
            FornecedorfonesBindingSource.DataSource = tbFone
            FornecedorinternetBindingSource.DataSource = tbInternet
            FornecedorcontasBindingSource.DataSource = tbConta
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Order matters: validate, confirm, build the buffer, call the server, then check the server's
    ''' own verdict before closing.
    ''' </summary>
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Pode salvar cadastro do fornecedor ?", True) = False Then
            Exit Sub
        End If
        ' One-row table named "fornecedor" carrying the header fields. Text values are trimmed,
        ' and codpessoa goes into a String column.
        Dim WtbinBuffer As New DataTable("fornecedor")
        WtbinBuffer.Columns.Add("codigo", GetType(Integer))
        WtbinBuffer.Columns.Add("razao", GetType(String))
        WtbinBuffer.Columns.Add("fantasia", GetType(String))
        WtbinBuffer.Columns.Add("contato", GetType(String))
        WtbinBuffer.Columns.Add("obs", GetType(String))
        WtbinBuffer.Columns.Add("codpessoa", GetType(String))
        WtbinBuffer.Columns.Add("cpf", GetType(String))
        WtbinBuffer.Columns.Add("cnpj", GetType(String))
        WtbinBuffer.Columns.Add("documento", GetType(String))
        WtbinBuffer.Columns.Add("resumo", GetType(String))
        WtbinBuffer.Rows.Add()
        With WtbinBuffer.Rows(0)
            .Item("codigo") = stFornecedor.codigo
            .Item("razao") = Trim(txtRazao.Text)
            .Item("fantasia") = Trim(txtFantasia.Text)
            .Item("contato") = Trim(txtContato.Text)
            .Item("obs") = Trim(txtObs.Text)
            .Item("codpessoa") = cmbPessoa.EditValue
            ' Only the document that matches the person type is sent; the other is blanked, so
            ' leftover text in the hidden field is dropped.
            If cmbPessoa.EditValue = 2 Then
                .Item("cpf") = ""
                .Item("cnpj") = Trim(txtCNPJ.Text)
            Else
                .Item("cpf") = Trim(txtCPF.Text)
                .Item("cnpj") = ""
            End If
            .Item("documento") = Trim(txtDocumento.Text)
            .Item("resumo") = Trim(txtResumo.Text)
        End With
        ' WLC_ok only records whether the call threw; the server can still refuse the record
        ' through the "vf" flag checked below.
        Dim WLC_ok = True
        Dim tbgravado As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbgravado = webservicelocal.frmFornecedorManutencao_Salvar(wc_wregcliente, WtbinBuffer, tbEndereco, tbFone, tbInternet, tbConta)
            Catch ex As Exception
                WLC_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                webSyteLio = criar_obj_web(0)
                tbgravado = webSyteLio.frmFornecedorManutencao_Salvar(wc_wregcliente, WtbinBuffer, tbEndereco, tbFone, tbInternet, tbConta)
            Catch ex As Exception
                WLC_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If WLC_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The returned table's first row carries "vf" (success), "mensagem" (error text) and
        ' "codigo" (the saved supplier's code, new on insert).
        If tbgravado.Rows(0).Item("vf") = False Then
            erro_comum(tbgravado.Rows(0).Item("mensagem"))
        Else
            ' The caller reads stFornecedor.confirma and codigo after the form closes. On a
            ' refusal the form stays open so the user can correct the data.
            stFornecedor.confirma = True
            stFornecedor.codigo = tbgravado.Rows(0).Item("codigo")
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Each check stops at the first failure, shows a message and, for the name fields, moves focus
    ''' to the field at fault.
    ''' </summary>
    Function consiste_campos() As Boolean
        If Trim(txtFantasia.Text) = "" Then
            mensagem("Atenção!", "Informe o Nome Fantasia do fornecedor.")
            txtFantasia.Focus()
            Return False
        End If
        If Trim(txtRazao.Text) = "" Then
            mensagem("Atenção!", "Informe a Razão Social do fornecedor.")
            txtRazao.Focus()
            Return False
        End If
        ' The CPF/CNPJ check relies on the frame caption that lost_focus_cpf or lost_focus_cnpj
        ' left behind, not on a fresh validation.
        If cmbPessoa.EditValue = 1 Then
            If fraCPF.Text = "CPF inválido" Then
                mensagem("Atenção!", "CPF inválido.")
                Return False
            End If
        Else
            If fraCNPJ.Text = "CNPJ inválido" Then
                mensagem("Atenção!", "CNPJ inválido.")
                Return False
            End If
        End If
        ' Only the address table goes through the default-row check, which may also mark one
        ' address as default.
        If verifica_mais_de_um_padrao(tbEndereco, "endereço") = False Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Counts non-deleted rows whose "padrao" is True. More than one fails with a message naming
    ''' wc_tabela; none marks the first live row as default; exactly one passes unchanged.
    ''' </summary>
    Public Function verifica_mais_de_um_padrao(tb As DataTable, wc_tabela As String) As Boolean
        Dim wn_qt_padroes As Integer = 0
        ' An empty table passes with nothing to mark.
        If tb.Rows.Count = 0 Then
            Return True
        End If
        For wi = 0 To tb.Rows.Count - 1
            With tb.Rows(wi)
                ' Deleted rows are skipped because reading a column of a deleted DataRow throws.
                If tb.Rows(wi).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If .Item("padrao") = True Then
                    wn_qt_padroes = wn_qt_padroes + 1
                End If
            End With
        Next
        If wn_qt_padroes > 1 Then
            mensagem("Atenção!", "Foi selecinado mais de um " & wc_tabela & " como padrão. Marque apenas um.")
            Return False
        End If
        ' Example: rows [deleted, padrao False, padrao False] give a count of 0, so the row at
        ' index 1 becomes the default and the loop stops there.
        If wn_qt_padroes = 0 Then
            For wi = 0 To tb.Rows.Count - 1
                With tb.Rows(wi)
                    If tb.Rows(wi).RowState = DataRowState.Deleted Then
                        Continue For
                    End If
                    tb.Rows(wi).BeginEdit()
                    tb.Rows(wi).Item("padrao") = True
                    tb.Rows(wi).EndEdit()
                    Exit For
                End With
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Closes without saving after confirmation; the working copies are discarded with the form.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If confirma("Sair", "Pode sair sem salvar ?", True) = True Then
            Me.Dispose()
        End If
    End Sub
    Private Sub cmbPessoa_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPessoa.EditValueChanged
        ' Skips frame switching while Load sets cmbPessoa, since Load already sets the frames
        ' itself.
        If wl_primeira = True Then
            Exit Sub
        End If
        posiciona_frame_pessoa()
    End Sub
    ''' <summary>
    ''' EditValue 1 shows the CPF frame and any other value shows the CNPJ frame. Always returns
    ''' True.
    ''' </summary>
    Function posiciona_frame_pessoa() As Boolean
        If cmbPessoa.EditValue = 1 Then
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        Else
            fraCPF.Visible = False
            fraCNPJ.Visible = True
        End If
        Return True
    End Function

    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        If wl_primeira = True Then
            Exit Sub
        End If
        lost_focus_cpf()
    End Sub
    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        If wl_primeira = True Then
            Exit Sub
        End If
        lost_focus_cnpj()
    End Sub
    ''' <summary>
    ''' Marks the CPF field red and adds " inválido" to the frame caption when Valida_CPF rejects
    ''' it; otherwise restores the plain caption and colours.
    ''' </summary>
    Function lost_focus_cpf()
        ' A mask showing only its separators counts as blank, so an untouched field is not
        ' flagged.
        If Trim(txtCPF.Text) <> "" And Trim(txtCPF.Text) <> ".   .   -" Then
            If Valida_CPF(txtCPF.Text) = False Then
                fraCPF.Text = stRegiao.literal_cpf & " inválido"
                txtCPF.Properties.Appearance.BackColor = Color.Red
                txtCPF.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF.Text = stRegiao.literal_cpf
                txtCPF.Properties.Appearance.BackColor = Color.Transparent
                txtCPF.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPF.Text = stRegiao.literal_cpf
            txtCPF.Properties.Appearance.BackColor = Color.Transparent
            txtCPF.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    ''' <summary>
    ''' Same flow as lost_focus_cpf, using Valida_CNPJ and the CNPJ mask's empty text.
    ''' </summary>
    Function lost_focus_cnpj()
        If Trim(txtCNPJ.Text) <> "" And Trim(txtCNPJ.Text) <> ".   .   /    -" Then
            If Valida_CNPJ(txtCNPJ.Text) = False Then
                fraCNPJ.Text = stRegiao.literal_cnpj & " inválido"
                txtCNPJ.Properties.Appearance.BackColor = Color.Red
                txtCNPJ.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ.Text = stRegiao.literal_cnpj
                txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCNPJ.Text = stRegiao.literal_cnpj
            txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    ''' <summary>
    ''' New address: the global flags and the detached row from NewRow are prepared for frmEndereco,
    ''' with "SP" as the preset state.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.estado = "SP"
        ' NewRow gives a row with tbEndereco's schema that is not yet in the table; the dialog
        ' fills it through stEnderecoLinha.
        stEnderecoLinha = tbEndereco.NewRow

        frmEndereco.ShowDialog()
        ' The row is added only when the dialog confirms, so cancelling leaves tbEndereco
        ' unchanged.
        If stEndereco.confirma = True Then
            tbEndereco.Rows.Add(stEnderecoLinha)
        End If
    End Sub
    ''' <summary>
    ''' Edit: the grid's current row itself is handed to frmEndereco, so its changes land in
    ''' tbEndereco with no confirma check here.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If linha_valida(GridView4) = False Then
            Exit Sub
        End If
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        frmEndereco.ShowDialog()
    End Sub

    ''' <summary>
    ''' stEnderecoLinha must point at the selected row before excluir_endereco is called.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If linha_valida(GridView4) = False Then
            Exit Sub
        End If
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        excluir_endereco(tbEndereco)
    End Sub

    ''' <summary>
    ''' Same insert flow as for addresses, with stFone, stFoneLinha and frmFone.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        stFone.operacao = "I"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.NewRow
        frmFone.ShowDialog()
        If stFone.confirma = True Then
            tbFone.Rows.Add(stFoneLinha)
        End If
    End Sub

    ''' <summary>
    ''' Same edit flow as for addresses, with the phone grid's current row.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        stFone.operacao = "A"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.Rows(wn_linhadev(GridView1))
        frmFone.ShowDialog()
    End Sub

    ''' <summary>
    ''' stFoneLinha is set before excluir_fone so it acts on the selected phone.
    ''' </summary>
    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        stFoneLinha = tbFone.Rows(wn_linhadev(GridView1))
        excluir_fone(tbFone)
    End Sub

    ''' <summary>
    ''' Same insert flow as for addresses, with stInternet, stInternetLinha and frmInternet.
    ''' </summary>
    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        stInternet.operacao = "I"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        stInternetLinha = tbInternet.NewRow
        frmInternet.ShowDialog()
        If stInternet.confirma = True Then
            tbInternet.Rows.Add(stInternetLinha)
        End If
    End Sub

    ''' <summary>
    ''' Same edit flow as for addresses, with the internet grid's current row.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        If linha_valida(GridView5) = False Then
            Exit Sub
        End If
        stInternet.operacao = "A"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))
        frmInternet.ShowDialog()
    End Sub

    ''' <summary>
    ''' stInternetLinha is set before excluir_internet so it acts on the selected entry.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        If linha_valida(GridView5) = False Then
            Exit Sub
        End If
        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))
        excluir_internet(tbInternet)
    End Sub
    ''' <summary>
    ''' Bank accounts use the globals wc_operacao and wl_confirma instead of a dedicated structure.
    ''' wl_confirma is reset so a stale True cannot add the row.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        wc_operacao = "I"
        wl_confirma = False
        stContaLinha = tbConta.NewRow
        ' The form's name is stored in wc_nomeformcontabancaria before opening frmContaBancaria.
        wc_nomeformcontabancaria = Me.Name
        frmContaBancaria.ShowDialog()
        If wl_confirma = True Then
            tbConta.Rows.Add(stContaLinha)
        End If
    End Sub

    ''' <summary>
    ''' Edit passes the selected account row itself; wl_confirma is not reset or checked here.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        wc_operacao = "A"
        stContaLinha = tbConta.Rows(wn_linhadev(GridView2))
        wc_nomeformcontabancaria = Me.Name
        frmContaBancaria.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, naming the row's agency and account.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        stContaLinha = tbConta.Rows(wn_linhadev(GridView2))
        If confirma("Excluir", "Pode excluir agência: " & Trim(stContaLinha.Item("agencia")) & " conta: " & stContaLinha.Item("conta") & " ?", True) Then
            ' AcceptChanges right after Delete removes the row outright instead of leaving it
            ' marked Deleted, so the tbConta sent on save no longer contains it.
            stContaLinha.Delete()
            tbConta.AcceptChanges()
        End If
    End Sub
End Class
