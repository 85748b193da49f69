' Lets the user enter a new address or edit an existing one, working on the shared row
' stEnderecoLinha. On load it fetches the address-type and state tables through carrega_dataset,
' then fills the controls. When stEndereco.operacao is "I" the controls get defaults; otherwise
' they are copied from the row. Confirming validates the required fields, writes them back to the
' row, sets stEndereco.confirma to True and disposes the form. The CEP button fills the street
' fields from a lookup table.
Imports System.Windows.Forms
Imports SyteLio.webSyteLio
Public Class frmEndereco
    ''' <summary>
    ''' Loaded from "a_endereco" and bound to the type combo. On insert, its first row gives the
    ''' default type.
    ''' </summary>
    Dim tbAEndereco As New DataTable
    Dim tbAEstado As New DataTable

#Region "Load / Shown"
    Private Sub frmEndereco_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtCEP.Focus()
    End Sub

    Private Sub frmEndereco_Load(sender As Object, e As EventArgs) Handles Me.Load
        texto_frameEstado(fraEstado)
        ' When stRegiao.codigo is 2, the lookup button is hidden and the mask is removed, so the
        ' field takes free text of up to 9 characters.
        If stRegiao.codigo = 2 Then
            cmdBuscaCEP.Visible = False
            txtCEP.Properties.Mask.EditMask = ""
            txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtCEP.Properties.MaxLength = 9
            fraCEP.Text = "Cod.Postal"
        End If

        ' Both tables must load before any combo is set, because the insert path reads Rows(0) of
        ' each. If loading fails, the form disposes itself without filling anything.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        carrega_combo_tipo_logradouro(cmbTipoLogradouro)
        fraTipo.Visible = stEndereco.mostrartipo

        ' Any value other than "I" takes the edit path, which reads nine named columns from
        ' stEnderecoLinha, so the row must already have them.
        If stEndereco.operacao = "I" Then
            cmbTipoEndereco.EditValue = tbAEndereco.Rows(0).Item("codigo")

            If stRegiao.codigo = 2 Then
                ' With codigo 2 the default state is the first state row; otherwise it is the
                ' value in stEndereco.estado.
                cmbEstado.EditValue = tbAEstado.Rows(0).Item("sigla")
            Else
                cmbEstado.EditValue = stEndereco.estado
            End If

            cmbTipoLogradouro.Text = "RUA"
            txtCEP.Text = ""
            txtLogradouro.Text = ""
            txtNumero.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
            txtCidade.Text = ""
        Else
            cmbTipoEndereco.EditValue = stEnderecoLinha("codtipoendereco")
            cmbEstado.EditValue = stEnderecoLinha("estado")
            cmbTipoLogradouro.Text = stEnderecoLinha("tipologradouro")
            txtCEP.Text = stEnderecoLinha("cep")
            txtLogradouro.Text = stEnderecoLinha("logradouro")
            txtNumero.Text = stEnderecoLinha("numero")
            txtComplemento.Text = stEnderecoLinha("complemento")
            txtBairro.Text = stEnderecoLinha("bairro")
            txtCidade.Text = stEnderecoLinha("cidade")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when both tables come back non-empty and are bound. Any exception is
    ''' reported and gives False.
    ''' </summary>
    Function carrega_dataset()
        tbAEndereco.Rows.Clear()
        tbAEstado.Rows.Clear()

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the local service is used; otherwise a SOAP client comes
            ' from criar_obj_web(0). Both calls take the same arguments.
            If wc_tipoacesso = "D" Then
                tbAEndereco = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "descricao", "")
                tbAEstado = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
            Else
                Dim wcService As New webSyteLio.ServiceSoapClient
                wcService = criar_obj_web(0)
                tbAEndereco = wcService.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "descricao", "")
                tbAEstado = wcService.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
            End If
            fechar_aguardando()

            If tb_Vazia(tbAEndereco) Or tb_Vazia(tbAEstado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AenderecoBindingSource.DataSource = tbAEndereco
            AestadoBindingSource.DataSource = tbAEstado

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Geral"
    ''' <summary>
    ''' Checks CEP, Logradouro, Número, Bairro and Cidade in that order. At the first empty field it
    ''' shows a message, moves focus there and writes nothing. Complemento is optional.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If txtCEP.Text = "" Then
            mensagem("Atenção!", "Informe o CEP.")
            txtCEP.Focus()
            Exit Sub
        End If

        If txtLogradouro.Text = "" Then
            mensagem("Atenção!", "Informe o Logradouro.")
            txtLogradouro.Focus()
            Exit Sub
        End If
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o Número.")
            txtNumero.Focus()
            Exit Sub
        End If
        If txtBairro.Text = "" Then
            mensagem("Atenção!", "Informe o Bairro.")
            txtBairro.Focus()
            Exit Sub
        End If
        If txtCidade.Text = "" Then
            mensagem("Atenção!", "Informe a Cidade.")
            txtCidade.Focus()
            Exit Sub
        End If

        stEnderecoLinha.BeginEdit()
        stEnderecoLinha("codtipoendereco") = cmbTipoEndereco.EditValue
        stEnderecoLinha("estado") = cmbEstado.EditValue
        stEnderecoLinha("tipologradouro") = cmbTipoLogradouro.Text
        stEnderecoLinha("cep") = txtCEP.Text
        stEnderecoLinha("logradouro") = txtLogradouro.Text
        stEnderecoLinha("numero") = txtNumero.Text
        stEnderecoLinha("complemento") = txtComplemento.Text
        stEnderecoLinha("bairro") = txtBairro.Text
        stEnderecoLinha("cidade") = txtCidade.Text

        ' endereço montado 
        stEnderecoLinha("endereco") = Trim(Trim(cmbTipoLogradouro.Text) & " " & Trim(txtLogradouro.Text) & " " _
                        & Trim(txtNumero.Text) & " " & Trim(txtComplemento.Text))

        ' For example, "RUA", "Flores", "10" and an empty complement build "RUA Flores 10 ", and
        ' the outer Trim removes the last space. New rows get padrao 0; edits keep their current
        ' padrao.
        If stEndereco.operacao = "I" Then
            stEnderecoLinha("padrao") = 0
        End If
        stEnderecoLinha.EndEdit()

        ' confirma is set only here, so cancelling leaves it unchanged.
        stEndereco.confirma = True

        Me.
            Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

#End Region

    Private Sub cmdBuscaCEP_Click(sender As Object, e As EventArgs) Handles cmdBuscaCEP.Click
        ' The masked value reads like "12345-678"; the hyphen is dropped and anything under 8
        ' digits is rejected before the lookup.
        If Len(Trim(txtCEP.Text.Replace("-", ""))) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        ' The table is cleared first so that Rows(0) can only come from this lookup. The text goes
        ' to popular_tabela_cep with its hyphen still in it.
        DsComunicacao.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsComunicacao.completa_cep)

        If DsComunicacao.completa_cep.Count = 0 Then
            Rotinas.mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
            Exit Sub
        Else
            Dim dr As DataRow = DsComunicacao.completa_cep.Rows(0)

            ' Each value is upper-cased and cut to 10, 60, 40 and 40 characters. The state is
            ' assigned unchanged, and focus moves to Número, which the lookup does not fill.
            cmbTipoLogradouro.Text = UCase(Mid(dr.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(dr.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(dr.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(dr.Item("cidade"), 1, 40))
            cmbEstado.EditValue = dr.Item("estado")
            dr = Nothing
            txtNumero.Focus()
        End If
    End Sub

End Class
