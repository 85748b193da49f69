' Handlers on the client form that add, edit and delete phone, internet, bank-account and card
' rows in in-memory DataTables, keep the client row's fonesms and email columns in step with those
' rows, and run the exit and save paths. Each dialog gets its data through a shared row variable
' (stInternetLinha, stContaLinha, stCartaoLinha) and shared flags (stInternet.operacao/confirma,
' wc_operacao/wl_confirma), which must be set before ShowDialog and read after it returns. On
' save, each table is compared with its counterpart in dsClienteWeb and the fields are validated
' by consiste_campos. The changed tables are then packed into a DataSet and sent to either an
' in-process service or a SOAP client, and the server's reply fills stCliente.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports Google.Apis.Drive.v3
Imports System.ServiceModel.Description
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Styles

Partial Public Class frmClientes
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' se esse telefone for o firmado para comunicação automatica (SMS), elimina ele
        ' exclusao do fone

        Dim wc_fone1 As String
        ' wn_linhadev turns the focused grid row of GridView1 into an index into tbFone, and the
        ' same index is used for both the read and stFoneLinha.
        wc_fone1 = Trim(tbFone.Rows(wn_linhadev(GridView1)).Item("fone"))
        ' Both numbers are reduced to digits before they are compared, so a stored "(11)
        ' 91234-5678" still matches a row holding "11912345678" or the same number with other
        ' punctuation.
        wc_fone1 = RotinasImportacao.conteudo_string_caracteres_validos(wc_fone1, "0123456789")

        Dim wc_fone2 As String

        wc_fone2 = Trim(tbCliente.Rows(0).Item("fonesms"))
        wc_fone2 = RotinasImportacao.conteudo_string_caracteres_validos(wc_fone2, "0123456789")

        stFoneLinha = tbFone.Rows(wn_linhadev(GridView1))

        Rotinas.excluir_fone(tbFone)

        If wc_fone2 = wc_fone1 Then
            tbCliente.Rows(0).Item("fonesms") = ""
            ' AcceptChanges sets the client row's state back to Unchanged right after the edit.
            tbCliente.AcceptChanges()
        End If

    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click

        ' operacao "I" and confirma False are reset before the dialog opens. The row is added to
        ' tbInternet only when the dialog leaves confirma True, so a cancelled dialog leaves a
        ' detached NewRow that is simply dropped.
        stInternet.operacao = "I"
        stInternet.confirma = False

        stInternet.mostrartipo = True
        stInternetLinha = tbInternet.NewRow()
        frmInternet.ShowDialog()

        If stInternet.confirma Then
            tbInternet.Rows.Add(stInternetLinha)
            ' The first entry of type 1 (e-mail) becomes the client's main email only while the
            ' email column is blank. For example, adding an e-mail to a client with email ""
            ' copies it, but adding a second one leaves the first in place.
            If Trim(tbCliente.Rows(0).Item("email")) = "" Then
                If stInternetLinha("codtipointernet") = 1 Then
                    tbCliente.Rows(0).Item("email") = Trim(stInternetLinha("internet"))
                    tbCliente.AcceptChanges()
                End If
            End If
        End If

    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        ' altera internet
        If Not linha_valida(GridView5) Then
            Exit Sub
        End If

        stInternet.operacao = "A"
        stInternet.confirma = False

        stInternet.mostrartipo = True
        ' stInternetLinha is the table's own DataRow, not a copy, so whatever the dialog writes
        ' into it lands directly in tbInternet and nothing has to be added afterwards.
        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))
        frmInternet.ShowDialog()

    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        'exclusao de internet

        If Not linha_valida(GridView5) Then
            Exit Sub
        End If

        ' se o e-mail em questao for o principal do cliente
        Dim wc_email As String
        ' The address is read before Rotinas.excluir_internet runs so it can still be compared
        ' with the client's main email after the row is gone.
        wc_email = Trim(tbInternet.Rows(wn_linhadev(GridView5)).Item("internet"))

        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))

        Rotinas.excluir_internet(tbInternet)

        If Trim(tbCliente.Rows(0).Item("email")) = wc_email Then
            tbCliente.Rows(0).Item("email") = ""
            tbCliente.AcceptChanges()
        End If

    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        ' define o fone como principal
        ' ajusta tb´cliente para ficar igual na coluna fonesms

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Only phone type 3 is accepted as the automatic-communication number, and any other type
        ' stops here with a message.
        If tbFone.Rows(wn_linhadev(GridView1)).Item("codtipofone") <> 3 Then
            mensagem("Atenção!", "Apenas celular pode ser usado para Comunicação Automática.")
            Exit Sub
        End If

        ' consiste telefone

        Dim wc_telefone As String
        Dim wl_ok As Boolean

        wc_telefone = Trim(tbFone.Rows(wn_linhadev(GridView1)).Item("fone"))
        wl_ok = True

        wc_telefone = Trim(wc_telefone)

        ' Only two lengths are accepted: 14 for "(99) 9999-9999" and 15 for "(99) 99999-9999". Mid
        ' is 1-based, so the positions below count from 1.
        If (Len(wc_telefone) <> 14) And (Len(wc_telefone) <> 15) Then
            wl_ok = False
        End If

        If wl_ok Then

            ' Common prefix for both lengths: "(" at 1, a numeric area code at 2–3, ")" at 4 and a
            ' space at 5. For example, "(11) 91234-5678" passes all four checks.
            If Mid(wc_telefone, 1, 1) <> "(" Then wl_ok = False
            If Mid(wc_telefone, 4, 1) <> ")" Then wl_ok = False
            If Not IsNumeric(Mid(wc_telefone, 2, 2)) Then wl_ok = False
            If Mid(wc_telefone, 5, 1) <> " " Then wl_ok = False

        End If

        If wl_ok Then

            If Len(wc_telefone) = 14 Then

                ' 14-character layout: digits at 6–9, "-" at 10 and digits at 11–14, as in "(11)
                ' 1234-5678".
                If Not IsNumeric(Mid(wc_telefone, 6, 4)) Then wl_ok = False
                If Mid(wc_telefone, 10, 1) <> "-" Then wl_ok = False
                If Not IsNumeric(Mid(wc_telefone, 11, 4)) Then wl_ok = False

            End If

            If Len(wc_telefone) = 15 Then

                ' 15-character layout: digits at 6–10, "-" at 11 and digits at 12–15, as in "(11)
                ' 91234-5678", where "91234" fills 6–10.
                If Not IsNumeric(Mid(wc_telefone, 6, 5)) Then wl_ok = False
                If Mid(wc_telefone, 11, 1) <> "-" Then wl_ok = False
                If Not IsNumeric(Mid(wc_telefone, 12, 4)) Then wl_ok = False

            End If

        End If

        If Not wl_ok Then
            mensagem("Atenção!", "Telefone deve estar no formato (99) 99999-9999 ou (99) 9999-9999.")
            Exit Sub
        End If

        ' The formatted value is stored, not just its digits, which is why the phone-delete
        ' handler strips both sides to digits before comparing.
        tbCliente.Rows(0).Item("fonesms") = Trim(tbFone.Rows(wn_linhadev(GridView1)).Item("fone"))
        tbCliente.AcceptChanges()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' define o email como principal
        ' ajusta tb´cliente para ficar igual na coluna email

        If Not linha_valida(GridView5) Then
            Exit Sub
        End If

        ' Only internet type 1 can be set as the client's email, the same type the insert handler
        ' copies automatically.
        If tbInternet.Rows(wn_linhadev(GridView5)).Item("codtipointernet") <> 1 Then
            mensagem("Atenção!", "Apenas e-mail pode ser usado para Comunicação Automática.")
            Exit Sub
        End If

        tbCliente.Rows(0).Item("email") = Trim(tbInternet.Rows(wn_linhadev(GridView5)).Item("internet"))
        tbCliente.AcceptChanges()


    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        ' wc_operacao and wl_confirma are form-wide variables shared by the account and card
        ' dialogs, so they are reset here before every insert. The row is added only if the dialog
        ' confirms.
        wc_operacao = "I"
        wl_confirma = False

        stContaLinha = tbConta.NewRow()
        wc_nomeformcontabancaria = Me.Name
        frmContaBancaria.ShowDialog()

        If wl_confirma Then
            tbConta.Rows.Add(stContaLinha)
        End If


    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If Not linha_valida(GridView2) Then Exit Sub

        wc_operacao = "A"

        ' For an edit, the existing row is handed to frmContaBancaria by reference, so its changes
        ' apply in place and no add is needed.
        stContaLinha = tbConta.Rows(wn_linhadev(GridView2))
        wc_nomeformcontabancaria = Me.Name
        frmContaBancaria.ShowDialog()

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        If Not linha_valida(GridView2) Then Exit Sub

        stContaLinha = tbConta.Rows(wn_linhadev(GridView2))

        If confirma("Excluir", "Pode excluir agência: " & Trim(stContaLinha.Item("agencia")) & " conta: " & stContaLinha.Item("conta") & " ?", True) Then
            ' Delete followed by AcceptChanges removes the row from tbConta entirely. The copy
            ' sent on save therefore holds no deleted rows, and the removal shows only as a
            ' difference from the loaded data.
            stContaLinha.Delete()
            tbConta.AcceptChanges()
        End If

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click

        wc_operacao = "I"
        wl_confirma = False

        ' Same protocol as the account insert: the dialog fills stCartaoLinha and sets
        ' wl_confirma, and the row is added only when confirmed.
        stCartaoLinha = tbCartao.NewRow()
        frmCartaoCredito.ShowDialog()

        If wl_confirma Then
            tbCartao.Rows.Add(stCartaoLinha)
        End If

    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click

        If Not linha_valida(GridView3) Then Exit Sub

        wc_operacao = "A"

        stCartaoLinha = tbCartao.Rows(wn_linhadev(GridView3))
        frmCartaoCredito.ShowDialog()

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        If Not linha_valida(GridView3) Then Exit Sub

        stCartaoLinha = tbCartao.Rows(wn_linhadev(GridView3))

        If confirma("Excluir", "Pode excluir cartão nº: " + Trim(stCartaoLinha.Item("ncartao")) + " ?", True) Then
            ' As with accounts, the card row leaves the table at once instead of staying in the
            ' Deleted state.
            stCartaoLinha.Delete()
            tbCartao.AcceptChanges()
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' EndEdit pushes any pending edit in the bound controls into tbCliente before the tables
        ' are compared.
        BindingSourceCliente.EndEdit()

        Dim wl_cliente As Boolean = False
        Dim wl_endereco As Boolean = False
        Dim wl_fone As Boolean = False
        Dim wl_internet As Boolean = False
        Dim wl_conta As Boolean = False
        Dim wl_cartao As Boolean = False

        wl_cliente = verifica_alteracao_tb(tbCliente, dsClienteWeb.Tables("clientes"))
        wl_endereco = verifica_alteracao_tb(tbEndereco, dsClienteWeb.Tables("clientes_enderecos"))
        wl_fone = verifica_alteracao_tb(tbFone, dsClienteWeb.Tables("clientes_fones"))
        wl_internet = verifica_alteracao_tb(tbInternet, dsClienteWeb.Tables("clientes_internet"))
        wl_conta = verifica_alteracao_tb(tbConta, dsClienteWeb.Tables("clientes_contas"))
        wl_cartao = verifica_alteracao_tb(tbCartao, dsClienteWeb.Tables("clientes_cartoes"))


        ' The form closes without asking when none of the six tables differs from dsClienteWeb, or
        ' when stCliente.sairdireto is set. Otherwise the user must confirm leaving without
        ' saving.
        If Not wl_cliente And Not wl_endereco And Not wl_fone And Not wl_internet And Not wl_conta And Not wl_cartao Then
            Me.Dispose()
            Exit Sub
        End If

        If stCliente.sairdireto Then
            Me.Dispose()
            Exit Sub
        End If

        If confirma("Sair", "Pode sair sem salvar ?", True) Then
            Me.Dispose()
        End If

    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        BindingSourceCliente.EndEdit()

        ' This runs before consiste_campos, which reads the status text of fraCodigoCliente to
        ' detect a duplicate code.
        lost_focus_CodigoCliente()

        If Not consiste_campos() Then
            Exit Sub
        End If

        Dim wl_cliente As Boolean = False
        Dim wl_endereco As Boolean = False
        Dim wl_fone As Boolean = False
        Dim wl_internet As Boolean = False
        Dim wl_conta As Boolean = False
        Dim wl_cartao As Boolean = False

        wl_cliente = verifica_alteracao_tb(tbCliente, dsClienteWeb.Tables("clientes"))
        ' A copy (operacao D) is a new client: its sub-tables go with it as shown, changed or not.
        wl_endereco = stCliente.operacao = "D" OrElse verifica_alteracao_tb(tbEndereco, dsClienteWeb.Tables("clientes_enderecos"))
        wl_fone = stCliente.operacao = "D" OrElse verifica_alteracao_tb(tbFone, dsClienteWeb.Tables("clientes_fones"))
        wl_internet = stCliente.operacao = "D" OrElse verifica_alteracao_tb(tbInternet, dsClienteWeb.Tables("clientes_internet"))
        wl_conta = stCliente.operacao = "D" OrElse verifica_alteracao_tb(tbConta, dsClienteWeb.Tables("clientes_contas"))
        wl_cartao = stCliente.operacao = "D" OrElse verifica_alteracao_tb(tbCartao, dsClienteWeb.Tables("clientes_cartoes"))

        ' Nothing changed, so the form closes without calling the server, and stCliente.confirma
        ' is left as it was.
        If Not wl_cliente And Not wl_endereco And Not wl_fone And Not wl_internet And Not wl_conta And Not wl_cartao Then
            Me.Dispose()
            Exit Sub
        End If

        ' Tables that did not change stay as these empty, named DataTables. The DataSet therefore
        ' always holds six tables in a fixed order, and the six flags tell the server which ones
        ' carry data.
        Dim wtbCliente As New DataTable("ECliente")
        Dim wtbEndereco As New DataTable("EEndereco")
        Dim wtbFone As New DataTable("EFone")
        Dim wtbInternet As New DataTable("EInternet")
        Dim wtbConta As New DataTable("EConta")
        Dim wtbCartao As New DataTable("ECartao")

        ' loop12 is applied to the client row's date columns before the copy is taken, so the copy
        ' sent to the server includes its effect.
        loop12(tbCliente, "rg_data", "nascimento", "datacadastro", "cnh_validade", "cnh_primeira")

        If wl_cliente Then
            wtbCliente = tbCliente.Copy
        End If

        If wl_endereco Then
            wtbEndereco = tbEndereco.Copy
        End If

        If wl_fone Then
            wtbFone = tbFone.Copy
        End If

        If wl_internet Then
            wtbInternet = tbInternet.Copy
        End If

        If wl_conta Then
            wtbConta = tbConta.Copy
        End If

        If wl_cartao Then
            wtbCartao = tbCartao.Copy
        End If

        Dim ds As DataSet = New DataSet
        ds.Tables.Add(wtbCliente)
        ds.Tables.Add(wtbEndereco)
        ds.Tables.Add(wtbFone)
        ds.Tables.Add(wtbInternet)
        ds.Tables.Add(wtbConta)
        ds.Tables.Add(wtbCartao)

        ' The confirmation comes after the DataSet is built, and answering no keeps the form open
        ' with all edits intact.
        If Not confirma("Salvar", "Pode salvar cadastro do cliente ?", False) Then
            Exit Sub
        End If

        Dim wl_ok As Boolean
        Dim wtb_alteracao As New DataTable


        wl_ok = True

        ' wc_tipoacesso "D" calls webservicelocal directly, while any other value uses the SOAP
        ' client returned by criar_obj_web(0). Both calls pass identical arguments.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wtb_alteracao = webservicelocal.frmClientes_Salvar(wc_wregcliente, stCliente.codcli, wl_cliente, wl_endereco, wl_fone, wl_internet, wl_conta, wl_cartao, ds)
            Catch ex As Exception
                ' Any exception, whatever its cause, is reported below as a failure to reach the
                ' server.
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wtb_alteracao = ws.frmClientes_Salvar(wc_wregcliente, stCliente.codcli, wl_cliente, wl_endereco, wl_fone, wl_internet, wl_conta, wl_cartao, ds)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries vf, mensagem and codigo. When vf is False, the server's
        ' message is shown and the form stays open for correction.
        If wtb_alteracao.Rows(0).Item("vf") = False Then
            erro_comum(wtb_alteracao.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' aqui atualiza o stCliente

        stCliente.codcli = CInt(wtb_alteracao.Rows(0).Item("codigo"))
        stCliente.nome = tbCliente.Rows(0).Item("nome")
        stCliente.codtipo = CInt(tbCliente.Rows(0).Item("codtipo"))
        stCliente.codstatus = CInt(tbCliente.Rows(0).Item("codstatus"))
        stCliente.codigocliente = CStr(tbCliente.Rows(0).Item("codigocliente"))
        stCliente.fonesms = CStr(tbCliente.Rows(0).Item("fonesms"))

        ' confirma True is the only sign to the caller that the save succeeded. Every other path
        ' leaves it untouched.
        stCliente.confirma = True
        Me.Dispose()

    End Sub

    Public Function consiste_campos() As Boolean

        Dim wr As DataRow
        wr = tbCliente.Rows(0)

        ' Name and nickname are trimmed in the row itself, so the trimmed values are also what
        ' gets saved.
        wr.Item("nome") = Trim(wr.Item("nome"))
        wr.Item("apelidocliente") = Trim(wr.Item("apelidocliente"))

        If wr.Item("nome") = "" Then
            mensagem("Atenção!", "Informe o nome do cliente.")
            Return False
        End If

        ' Duplicate and invalid states are read from the text of the status labels
        ' (fraCodigoCliente, fraCPF, fraCNPJ), so these strings must match exactly what is written
        ' there. The CPF and CNPJ duplicate text depends on stRegiao's literals.
        If fraCodigoCliente.Text = "Código Duplicado" Then
            mensagem("Atenção!", "Código de Cliente já cadastrado para outro cliente.")
            Return False
        End If

        ' codpessoa 1 requires CPF checks plus sex and civil status codes of at least 1. Any other
        ' value is checked only against the CNPJ labels.
        If wr.Item("codpessoa") = 1 Then
            If fraCPF.Text = stRegiao.literal_cpf + " já cadastrado" Then
                mensagem("Atenção!", stRegiao.literal_cpf + " já cadastrado para outro cliente.")
                Return False
            End If
            If fraCPF.Text = "CPF inválido" Then
                mensagem("Atenção!", "CPF inválido.")
                Return False
            End If
            If wr.Item("codsexo") < 1 Then
                mensagem("Atenção!", "Informe o Sexo do cliente.")
                Return False
            End If
            If wr.Item("codecivil") < 1 Then
                mensagem("Atenção!", "Informe o Estado Civil do cliente.")
                Return False
            End If
        Else
            If fraCNPJ.Text = stRegiao.literal_cnpj + " já cadastrado" Then
                mensagem("Atenção!", stRegiao.literal_cnpj + " já cadastrado para outro cliente.")
                Return False
            End If
            If fraCNPJ.Text = "CNPJ inválido" Then
                mensagem("Atenção!", "CNPJ inválido.")
                Return False
            End If
        End If

        ' consiste mais de um endereco padrao ajustado

        wr = Nothing

        ' Besides checking for more than one default, this call may mark the first remaining
        ' address as the default.
        If Not verifica_mais_de_um_padrao(tbEndereco, "endereço") Then
            Return False
        End If

        Return True

    End Function

    Public Function verifica_mais_de_um_padrao(tb As DataTable, ByVal wc_tabela As String) As Boolean

        Dim wn_cont As Integer
        Dim wn_conta_padrao As Integer

        wn_conta_padrao = 0

        ' An empty table passes with nothing to check or mark.
        If tb.Rows.Count = 0 Then
            Return True
        End If

        For wn_cont = 0 To tb.Rows.Count - 1
            Dim lin As DataRow = tb.Rows(wn_cont)
            ' Deleted rows are skipped before reading padrao, since reading the current value of a
            ' Deleted DataRow throws.
            If Not tb.Rows(wn_cont).RowState = DataRowState.Deleted Then
                If lin.Item("padrao") = True Then
                    wn_conta_padrao = wn_conta_padrao + 1
                End If
            End If
            lin = Nothing
        Next

        ' More than one default is rejected with a message that includes wc_tabela, and nothing is
        ' changed.
        If wn_conta_padrao > 1 Then
            mensagem("Atenção!", "Foi selecinado mais de um " + wc_tabela + " como padrão. Marque apenas um.")
            Return False
        End If

        ' When there is no default, the first row not marked Deleted becomes the default. For
        ' example, with rows [Deleted, padrao False, padrao False] the second row is set to True,
        ' and the function still returns True.
        If wn_conta_padrao = 0 Then
            For wn_cont = 0 To tb.Rows.Count - 1
                Dim lin As DataRow = tb.Rows(wn_cont)
                If Not tb.Rows(wn_cont).RowState = DataRowState.Deleted Then
                    lin.BeginEdit()
                    lin.Item("padrao") = True
                    lin.EndEdit()
                    Exit For
                End If
                lin = Nothing
            Next
        End If


        Return True

    End Function

End Class
