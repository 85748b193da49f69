' A client search dialog: the user picks a search criterion, fills in the matching input, and the
' choice is written into the shared stBuscaCliente structure before the form disposes itself. On
' load, carrega_dataset fetches six lookup tables and binds them to the combos, then criar_opcoes
' builds the criterion list. Changing cmbTipoBusca switches among three panels: free text, a
' lookup combo (codes 3, 4 and 7), or an extra-field panel (codes 11, 12 and 13) whose text or
' date input depends on the field's codtipo; code 24 shows no input at all. Confirming by button
' or by Enter sets confirma to -1 together with tipo, descricao, codigo and data, and cancelling
' sets confirma to 0.
Imports SyteLio.webSyteLio

Public Class frmBuscaDetalhadaCliente

    ''' <summary>
    ''' Lookup tables filled by carrega_dataset; each one is replaced by the object the service
    ''' returns, so these New instances only exist until the first load.
    ''' </summary>
    Dim tbProdutores As New DataTable
    Dim tbRamos As New DataTable
    Dim tbPessoa As New DataTable
    Dim tbCamposCliente As New DataTable
    Dim tbCamposCapa As New DataTable
    Dim tbCamposItem As New DataTable
    ''' <summary>
    ''' Criterion list with columns codigo and descricao; codigo is the value cmbTipoBusca.EditValue
    ''' holds and that every Select Case in this form branches on.
    ''' </summary>
    Dim tbOpoes As New DataTable

    Private Sub frmBuscaDetalhadaCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The text panel labelled "Nome" is the default, matching criterion 1, which criar_opcoes
        ' selects later.
        fraTexto.Visible = True
        fraTexto.Text = "Nome"
        txtTexto.Text = ""
        lblDemora.Visible = False

        ' If loading fails, the form disposes itself before any option exists, and stBuscaCliente
        ' is not written on this path.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' Must run after carrega_dataset, because options 11 to 13 are added only when the
        ' matching extra-field tables have rows.
        criar_opcoes()


    End Sub
    ''' <summary>
    ''' Clears both rows and columns before adding the schema, so a repeated call does not add
    ''' duplicate columns; the order of the inserir_opcao calls is the display order, not the
    ''' numeric order of the codes (20 comes second, 24 and 35 come last).
    ''' </summary>
    Function criar_opcoes() As Boolean

        tbOpoes.Rows.Clear()
        tbOpoes.Columns.Clear()

        tbOpoes.Columns.Add("codigo", GetType(Integer))
        tbOpoes.Columns.Add("descricao", GetType(String))

        inserir_opcao(1, "Nome")
        inserir_opcao(20, "Código do Cliente")
        inserir_opcao(2, "Item (Placa pode ser informada)")
        inserir_opcao(30, "Chassi")
        inserir_opcao(3, "Ramo")
        inserir_opcao(4, "Produtor")
        inserir_opcao(5, "Proposta/Apólice/Endosso")
        inserir_opcao(6, "Observações")
        inserir_opcao(7, "Pessoa")
        ' For region code 2, option 8 is labelled with the region's literal_cpf; the code stays 8,
        ' so the search path is the same either way.
        If stRegiao.codigo = 2 Then
            inserir_opcao(8, stRegiao.literal_cpf)
        Else
            inserir_opcao(8, "CPF/CNPJ")
        End If
        inserir_opcao(9, "Telefone")
        inserir_opcao(10, "E-mail")
        ' Leaving out an option whose table has no rows also keeps the 11 to 13 branches of
        ' cmbTipoBusca_EditValueChanged from reading Rows(0) of an empty table.
        If tbCamposCliente.Rows.Count <> 0 Then
            inserir_opcao(11, "Campo Extra Cliente")
        End If
        If tbCamposCapa.Rows.Count <> 0 Then
            inserir_opcao(12, "Campo Extra Proposta")
        End If
        If tbCamposItem.Rows.Count <> 0 Then
            inserir_opcao(13, "Campo Extra Item")
        End If
        inserir_opcao(14, "Locatário Fiança")
        inserir_opcao(15, "Fantasia (PJ)")
        inserir_opcao(16, "Nº da Pasta do Seguro")
        inserir_opcao(17, "Nome da Mãe (Seguro Pessoas)")
        inserir_opcao(18, "Nome da Mãe (Previdência)")
        inserir_opcao(19, "Nome da Mãe (Seguro Viagem)")
        inserir_opcao(31, "Dependente")
        inserir_opcao(32, "Beneficiário")
        inserir_opcao(34, "Titular")
        inserir_opcao(33, "CEP")
        inserir_opcao(24, "Cliente Ativo sem Seguro Ativo")
        inserir_opcao(35, "Nº do Aviso de Sinistro")

        OpcoesbuscaBindingSource.DataSource = tbOpoes

        ' Selects criterion 1 ("Nome"), which uses the Case Else text panel already prepared in
        ' Load.
        cmbTipoBusca.EditValue = 1

        Return True

    End Function
    ''' <summary>
    ''' Appends an empty row and fills it through index Rows.Count - 1, which is the row just added;
    ''' the return value is always True.
    ''' </summary>
    Function inserir_opcao(wn_codigo As Integer, wc_descricao As String) As Boolean

        tbOpoes.Rows.Add()
        tbOpoes.Rows(tbOpoes.Rows.Count - 1)("codigo") = wn_codigo
        tbOpoes.Rows(tbOpoes.Rows.Count - 1)("descricao") = wc_descricao

        Return True

    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding True or False; Load treats
    ''' False as a reason to close the form.
    ''' </summary>
    Function carrega_dataset()

        tbProdutores.Rows.Clear()
        tbPessoa.Rows.Clear()
        tbRamos.Rows.Clear()
        tbCamposCliente.Rows.Clear()
        tbCamposCapa.Rows.Clear()
        tbCamposItem.Rows.Clear()


        Try

            exibir_aguardando()

            ' Access type "D" uses webservicelocal, and any other value uses a SOAP client; both
            ' branches request the same six tables with the same arguments.
            If wc_tipoacesso = "D" Then

                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbPessoa = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "descricao", "")
                tbRamos = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
                tbCamposCliente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_camposcliente", "descricao", "")
                tbCamposCapa = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_camposcapa", "descricao", "")
                tbCamposItem = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_campositem", "descricao", "")

            Else

                Dim websytelio As New SyteLio.webSyteLio.ServiceSoapClient

                ' The freshly constructed client is replaced at once by the one criar_obj_web(0)
                ' returns.
                websytelio = criar_obj_web(0)

                tbProdutores = websytelio.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbPessoa = websytelio.carrega_cadastro_padrao(wc_wregcliente, "a_pessoa", "descricao", "")
                tbRamos = websytelio.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
                tbCamposCliente = websytelio.carrega_cadastro_padrao(wc_wregcliente, "a_camposcliente", "descricao", "")
                tbCamposCapa = websytelio.carrega_cadastro_padrao(wc_wregcliente, "a_camposcapa", "descricao", "")
                tbCamposItem = websytelio.carrega_cadastro_padrao(wc_wregcliente, "a_campositem", "descricao", "")


            End If

            fechar_aguardando()

            ' A single empty table fails the whole load; Or is not short-circuiting, so all six
            ' tb_Vazia calls run.
            If tb_Vazia(tbProdutores) Or tb_Vazia(tbPessoa) Or tb_Vazia(tbRamos) Or tb_Vazia(tbCamposCliente) Or tb_Vazia(tbCamposCapa) Or tb_Vazia(tbCamposItem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Bindings are set only after every table has passed the check, so the combos never
            ' bind to a partial load.
            produtoresBindingSource.DataSource = tbProdutores
            ApessoaBindingSource.DataSource = tbPessoa
            RamosBindingSource.DataSource = tbRamos
            AcamposclienteBindingSource.DataSource = tbCamposCliente
            AcamposcapaBindingSource.DataSource = tbCamposCapa
            AcampositemBindingSource.DataSource = tbCamposItem

            Return True

        Catch ex As Exception
            ' Any exception, service errors included, is shown and turned into False, which makes
            ' Load dispose the form.
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub frmBuscaDetalhadaCliente_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtTexto.Focus()
    End Sub

    Private Sub cmbTipoBusca_EditValueChanged(sender As Object, e As EventArgs) Handles cmbTipoBusca.EditValueChanged

        Select Case cmbTipoBusca.EditValue

            ' Each lookup criterion shows exactly one combo and preselects the first row of its
            ' table; producers are keyed by codprod, while branches and persons are keyed by
            ' codigo.
            Case 3, 4, 7
                fraTexto.Visible = False
                fraCombo.Visible = True
                fraExtra.Visible = False
                lblDemora.Visible = False

                fraCombo.Text = cmbTipoBusca.Text

                Select Case DirectCast(cmbTipoBusca.EditValue, Object)
                    Case 3
                        cmbProdutor.Visible = False
                        cmbPessoa.Visible = False
                        cmbRamo.Visible = True
                        cmbRamo.EditValue = tbRamos.Rows(0)("codigo")
                    Case 4
                        cmbProdutor.Visible = True
                        cmbPessoa.Visible = False
                        cmbRamo.Visible = False
                        cmbProdutor.EditValue = tbProdutores.Rows(0)("codprod")
                    Case 7
                        cmbProdutor.Visible = False
                        cmbPessoa.Visible = True
                        cmbRamo.Visible = False
                        cmbPessoa.EditValue = tbPessoa.Rows(0)("codigo")
                End Select

            ' Extra-field criteria preselect the first field of the matching table. A codtipo of 1
            ' shows the text input and any other value shows the date input; for example, a first
            ' field with codtipo 2 opens the date panel. The text is cleared and the date is reset
            ' to today on every switch.
            Case 11, 12, 13

                fraTexto.Visible = False
                fraCombo.Visible = False
                fraExtra.Visible = True
                lblDemora.Visible = False

                fraExtra.Text = cmbTipoBusca.Text

                Select Case DirectCast(cmbTipoBusca.EditValue, Object)
                    Case 11
                        cmbCamposCliente.Visible = True
                        cmbCamposCapa.Visible = False
                        cmbCamposItem.Visible = False
                        cmbCamposCliente.EditValue = tbCamposCliente.Rows(0)("codigo")
                        If tbCamposCliente.Rows(0)("codtipo") = 1 Then
                            fraExtraTexto.Visible = True
                            fraExtraData.Visible = False
                        Else
                            fraExtraTexto.Visible = False
                            fraExtraData.Visible = True
                        End If
                        txtExtra.Text = ""
                        dteExtra.DateTime = Today
                    Case 12
                        cmbCamposCliente.Visible = False
                        cmbCamposCapa.Visible = True
                        cmbCamposItem.Visible = False
                        cmbCamposCapa.EditValue = tbCamposCapa.Rows(0)("codigo")
                        If tbCamposCapa.Rows(0)("codtipo") = 1 Then
                            fraExtraTexto.Visible = True
                            fraExtraData.Visible = False
                        Else
                            fraExtraTexto.Visible = False
                            fraExtraData.Visible = True
                        End If
                        txtExtra.Text = ""
                        dteExtra.DateTime = Today
                    Case 13
                        cmbCamposCliente.Visible = False
                        cmbCamposCapa.Visible = False
                        cmbCamposItem.Visible = True
                        cmbCamposItem.EditValue = tbCamposItem.Rows(0)("codigo")
                        If tbCamposItem.Rows(0)("codtipo") = 1 Then
                            fraExtraTexto.Visible = True
                            fraExtraData.Visible = False
                        Else
                            fraExtraTexto.Visible = False
                            fraExtraData.Visible = True
                        End If
                        txtExtra.Text = ""
                        dteExtra.DateTime = Today
                End Select

            ' Criterion 24 takes no input; only the lblDemora label is shown.
            Case 24

                fraTexto.Visible = False
                fraCombo.Visible = False
                fraExtra.Visible = False
                lblDemora.Visible = True


            ' Every other code, including 20 and 35, uses free text, with the panel label taken
            ' from the selected option's text.
            Case Else
                fraTexto.Visible = True
                fraCombo.Visible = False
                fraExtra.Visible = False
                lblDemora.Visible = False

                fraTexto.Text = cmbTipoBusca.Text
                txtTexto.Text = ""
                txtTexto.Focus()


        End Select

    End Sub
    ''' <summary>
    ''' Runs when the user picks another client extra field. The codtipo found in tbCamposCliente
    ''' for the selected value picks the input by the same rule used when the criterion was chosen
    ''' (1 for text, anything else for date), and both inputs are reset.
    ''' </summary>
    Private Sub cmbCamposCliente_EditValueChanged(sender As Object, e As EventArgs) Handles cmbCamposCliente.EditValueChanged

        Dim wn_codtipo As Integer = find_dataset_int(tbCamposCliente, "codigo", "codtipo", cmbCamposCliente.EditValue)

        If wn_codtipo = 1 Then
            fraExtraTexto.Visible = True
            fraExtraData.Visible = False
        Else
            fraExtraTexto.Visible = False
            fraExtraData.Visible = True
        End If
        txtExtra.Text = ""
        dteExtra.DateTime = Today

    End Sub
    ''' <summary>
    ''' The same rule as the client-field handler, applied to tbCamposCapa.
    ''' </summary>
    Private Sub cmbCamposCapa_EditValueChanged(sender As Object, e As EventArgs) Handles cmbCamposCapa.EditValueChanged

        Dim wn_codtipo As Integer = find_dataset_int(tbCamposCapa, "codigo", "codtipo", cmbCamposCapa.EditValue)

        If wn_codtipo = 1 Then
            fraExtraTexto.Visible = True
            fraExtraData.Visible = False
        Else
            fraExtraTexto.Visible = False
            fraExtraData.Visible = True
        End If
        txtExtra.Text = ""
        dteExtra.DateTime = Today


    End Sub
    ''' <summary>
    ''' The same rule as the client-field handler, applied to tbCamposItem.
    ''' </summary>
    Private Sub cmbCamposItem_EditValueChanged(sender As Object, e As EventArgs) Handles cmbCamposItem.EditValueChanged

        Dim wn_codtipo As Integer = find_dataset_int(tbCamposItem, "codigo", "codtipo", cmbCamposItem.EditValue)

        If wn_codtipo = 1 Then
            fraExtraTexto.Visible = True
            fraExtraData.Visible = False
        Else
            fraExtraTexto.Visible = False
            fraExtraData.Visible = True
        End If
        txtExtra.Text = ""
        dteExtra.DateTime = Today

    End Sub

    ''' <summary>
    ''' Dispatches on the criterion code, and the form is disposed only when the matching confirm
    ''' function returns True, so a failed check leaves the dialog open with focus on the offending
    ''' field.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Select Case cmbTipoBusca.EditValue

            Case 3, 4, 7
                If confirma_combo() Then
                    Me.Dispose()
                End If
            Case 11, 12, 13
                If confirma_extra() Then
                    Me.Dispose()
                End If
            Case 24

                ' Criterion 24 needs no validation: it stores only the code, today's date and
                ' codigo 0, and closes.
                stBuscaCliente.confirma = -1
                stBuscaCliente.tipo = cmbTipoBusca.EditValue
                stBuscaCliente.data = Today
                stBuscaCliente.codigo = 0

                Me.Dispose()

            Case Else
                If confirma_texto() Then
                    Me.Dispose()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Pressing Enter in the text box confirms exactly as the button does for the text criteria.
    ''' </summary>
    Private Sub txtTexto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTexto.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If confirma_texto() Then
                Me.Dispose()
            End If

        End If

    End Sub


    ''' <summary>
    ''' One handler serves all three lookup combos, since confirma_combo reads whichever combo
    ''' matches the current code.
    ''' </summary>
    Private Sub cmbProdutor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbProdutor.KeyPress, cmbRamo.KeyPress, cmbPessoa.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If confirma_combo() Then
                Me.Dispose()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the extra text box runs the same confirmation as the button for codes 11
    ''' to 13.
    ''' </summary>
    Private Sub txtExtra_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtExtra.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If confirma_extra() Then
                Me.Dispose()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter in the date editor also confirms through confirma_extra, which skips the text
    ''' check when the date panel is showing.
    ''' </summary>
    Private Sub dteExtra_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dteExtra.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If confirma_extra() Then
                Me.Dispose()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Trims the text in place, so the box shows what will be stored; an empty entry is rejected
    ''' with a message naming the current panel label.
    ''' </summary>
    Function confirma_texto() As Boolean

        txtTexto.Text = Trim(txtTexto.Text)

        If txtTexto.Text = "" Then

            mensagem("Atenção!", "Informe " & fraTexto.Text & ".")
            txtTexto.Focus()
            Return False

        End If

        ' Code 20 must contain only digits and be at most six characters long. For example,
        ' "123456" is accepted and "1234567" is rejected.
        If cmbTipoBusca.EditValue = 20 Then
            If txtTexto.Text Like "*[!0-9]*" Then
                mensagem("Atenção!", "Código inválido.")
                txtTexto.Focus()
                Return False
            End If
            If Len(txtTexto.Text) > 6 Then
                mensagem("Atenção!", "Código inválido.")
                txtTexto.Focus()
                Return False
            End If
            ' Empty input was already rejected above, so Val always receives one to six digits;
            ' storing the strzeron result of the number rather than the raw text makes "0042" and
            ' "42" give the same descricao.
            Dim wn_codigo As Integer = Val(txtTexto.Text)
            stBuscaCliente.descricao = strzeron(wn_codigo, 6)
        Else
            stBuscaCliente.descricao = Trim(txtTexto.Text)
        End If
        ' confirma and tipo are set once the code 20 checks above have passed.
        stBuscaCliente.confirma = -1
        stBuscaCliente.tipo = cmbTipoBusca.EditValue
        stBuscaCliente.data = Today
        stBuscaCliente.codigo = 0


        Return True

    End Function

    ''' <summary>
    ''' Has no validation and always returns True; descricao is cleared and codigo comes from the
    ''' combo that matches the code, for example cmbRamo for 3.
    ''' </summary>
    Function confirma_combo() As Boolean

        stBuscaCliente.descricao = ""
        stBuscaCliente.data = Today

        Select Case DirectCast(cmbTipoBusca.EditValue, Object)

            Case 3
                stBuscaCliente.codigo = cmbRamo.EditValue

            Case 4
                stBuscaCliente.codigo = cmbProdutor.EditValue

            Case 7
                stBuscaCliente.codigo = cmbPessoa.EditValue

        End Select

        stBuscaCliente.confirma = -1
        stBuscaCliente.tipo = cmbTipoBusca.EditValue

        Return True

    End Function
    ''' <summary>
    ''' Text is required only while the text panel is visible; date fields accept any date the
    ''' editor holds.
    ''' </summary>
    Function confirma_extra() As Boolean

        txtExtra.Text = Trim(txtExtra.Text)

        If fraExtraTexto.Visible Then
            If txtExtra.Text = "" Then

                mensagem("Atenção!", "Informe a Descrição para " & fraExtra.Text & ".")
                txtExtra.Focus()
                Return False

            End If
        End If

        stBuscaCliente.confirma = -1
        stBuscaCliente.tipo = cmbTipoBusca.EditValue
        ' Date fields store an empty descricao, while data always comes from dteExtra through
        ' data12, even for text fields, where the date was reset to today.
        stBuscaCliente.descricao = IIf(fraExtraTexto.Visible, Trim(txtExtra.Text), "")
        stBuscaCliente.data = data12(dteExtra.DateTime)

        Select Case DirectCast(cmbTipoBusca.EditValue, Object)

            Case 11
                stBuscaCliente.codigo = cmbCamposCliente.EditValue

            Case 12
                stBuscaCliente.codigo = cmbCamposCapa.EditValue


            Case 13
                stBuscaCliente.codigo = cmbCamposItem.EditValue

        End Select

        Return True

    End Function

    ''' <summary>
    ''' confirma 0 marks cancellation; the other stBuscaCliente fields are left as they were.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stBuscaCliente.confirma = 0
        Me.Dispose()
    End Sub

End Class
