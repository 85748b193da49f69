' Imports a client from a proposal into the form, and handles the smaller actions of the client
' screen. The import clears the in-memory dataset dsImportaMemoria, opens a modal dialog that
' fills it, then copies the first client row into tbCliente and appends an address, phones and an
' e-mail that are not already in tbEndereco, tbFone and tbInternet. The structures stImporta,
' stEndereco and stFormulario pass settings into modal dialogs and carry a confirma flag back;
' each handler resets that flag before ShowDialog and acts only if it comes back True. Other
' handlers open an address in Google Maps, suggest a client code when LookUpEdit10 changes, and
' quick-add profession or activity entries. They also show the age for the birth date, keep the
' code field numeric and resize the notes font.
Partial Public Class frmClientes
    Inherits DevExpress.XtraEditors.XtraForm

    'SEÇÃO DE VARIÁVEIS

    Private Sub navImportar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImportar.LinkClicked
        ' Reset the dialog inputs and the confirma flag before opening it, so that a True left
        ' over from an earlier import cannot start the copy when this dialog is cancelled.
        stImporta.local = "C"

        ' The copy below reads Rows(0) of each table, so rows left from a previous import would be
        ' imported again if these tables were not cleared.
        dsImportaMemoria.cliente.Rows.Clear()
        dsImportaMemoria.endereco.Rows.Clear()
        dsImportaMemoria.fones.Rows.Clear()
        dsImportaMemoria.internet.Rows.Clear()

        stImporta.confirma = False
        frmImportaProposta.ShowDialog()
        If stImporta.confirma Then
            ' Marks the imported rows as unchanged. This affects only the in-memory dataset, not
            ' tbCliente or the other form tables.
            dsImportaMemoria.cliente.AcceptChanges()
            dsImportaMemoria.endereco.AcceptChanges()
            dsImportaMemoria.fones.AcceptChanges()
            dsImportaMemoria.internet.AcceptChanges()

            Try
                Dim linha As DataRow
                Dim wl_achou As Boolean
                ' Only the first imported client row is used. If the dialog confirmed with no
                ' client row, this throws and the Catch reports the error before anything is
                ' copied.
                linha = dsImportaMemoria.cliente.Rows(0)
                ' "F" takes the individual branch (codpessoa 1, CPF, document, sex, marital
                ' status). Any other value is treated as a company (codpessoa 2, CNPJ only).
                If linha("pessoa") = "F" Then
                    'SEÇÃO DE CLIENTE
                    tbCliente.Rows(0)("codpessoa") = 1
                    tbCliente.Rows(0)("cpf") = linha("cpf")
                    tbCliente.Rows(0)("codtipodoc") = linha("tipodoc")
                    tbCliente.Rows(0)("rg_numero") = UCase(linha("numerodoc"))
                    tbCliente.Rows(0)("rg_data") = linha("emissaodoc")
                    tbCliente.Rows(0)("rg_orgao") = Mid(UCase(linha("orgaodoc")), 1, 10)
                    tbCliente.Rows(0)("cnh_numero") = linha("numerocnh")
                    ' Maps the first letter of sexo to the form's codes: "M" gives 2, "F" gives 3,
                    ' and anything else, including an empty value, gives 1.
                    Select Case Mid(linha("sexo"), 1, 1)
                        Case "M"
                            tbCliente.Rows(0)("codsexo") = 2
                        Case "F"
                            tbCliente.Rows(0)("codsexo") = 3
                        Case Else
                            tbCliente.Rows(0)("codsexo") = 1
                    End Select
                    tbCliente.Rows(0)("nascimento") = linha("nascimento")
                    ' A value of -1 leaves codecivil as it was. Otherwise the imported codes are
                    ' remapped (1→2, 2→3, 3→5, 4→6, 5→4, others→1), so an imported 3 is stored as
                    ' 5.
                    If linha("ecivil") <> -1 Then
                        Select Case linha("ecivil")
                            Case 1
                                tbCliente.Rows(0)("codecivil") = 2
                            Case 2
                                tbCliente.Rows(0)("codecivil") = 3
                            Case 3
                                tbCliente.Rows(0)("codecivil") = 5
                            Case 4
                                tbCliente.Rows(0)("codecivil") = 6
                            Case 5
                                tbCliente.Rows(0)("codecivil") = 4
                            Case Else
                                tbCliente.Rows(0)("codecivil") = 1
                        End Select
                    End If
                    ' Runs after the CPF and the other person fields are written, so
                    ' lost_focus_cpf sees the imported values.
                    lost_focus_cpf()
                Else
                    'SEÇÃO DE CLIENTE
                    tbCliente.Rows(0)("codpessoa") = 2
                    tbCliente.Rows(0)("cnpj") = linha("cnpj")
                    lost_focus_cnpj()
                End If
                ' The name is written uppercased for both person kinds, after the branch.
                tbCliente.Rows(0)("nome") = UCase(linha("nome"))
                linha = Nothing
                ' Only the first imported address is considered.
                If dsImportaMemoria.endereco.Rows.Count <> 0 Then
                    Dim n As Integer
                    Dim wtblin As DataRow
                    wl_achou = True
                    If tbEndereco.Rows.Count <> 0 Then
                        For n = 0 To tbEndereco.Rows.Count - 1
                            ' The duplicate test compares only the street name, after acentos and
                            ' Trim. A street already on file with a different number still counts
                            ' as a duplicate, and no address is added.
                            If Trim(acentos(tbEndereco.Rows(n)("logradouro"))) = Trim(acentos(dsImportaMemoria.endereco.Rows(0)("logradouro"))) Then
                                wl_achou = False
                                Exit For
                            End If
                        Next
                    End If
                    If wl_achou Then
                        wl_confirma = False
                        stEndereco.operacao = "A"
                        stEndereco.confirma = False
                        stEndereco.mostrartipo = True
                        stEnderecoLinha = tbEndereco.NewRow
                        Dim linha3 As DataRow
                        linha3 = dsImportaMemoria.endereco.Rows(0)
                        stEnderecoLinha.BeginEdit()
                        ' The address type follows the person kind just written: 1 for an
                        ' individual, 2 for a company.
                        stEnderecoLinha.Item("codtipoendereco") = IIf(tbCliente.Rows(0)("codpessoa") = 1, 1, 2)
                        stEnderecoLinha.Item("estado") = UCase(linha3("estado"))
                        stEnderecoLinha.Item("tipologradouro") = UCase(linha3("tipologradouro"))
                        stEnderecoLinha.Item("cep") = linha3("cep")
                        stEnderecoLinha.Item("logradouro") = UCase(linha3("logradouro"))
                        stEnderecoLinha.Item("numero") = UCase(linha3("numero"))
                        stEnderecoLinha.Item("complemento") = UCase(linha3("complemento"))
                        stEnderecoLinha.Item("bairro") = UCase(linha3("bairro"))
                        stEnderecoLinha.Item("cidade") = UCase(linha3("cidade"))
                        ' Builds the display address from its parts. For "RUA", "FLORES", "10" and
                        ' an empty complement, the outer Trim drops the trailing space and gives
                        ' "RUA FLORES 10".
                        stEnderecoLinha.Item("endereco") = Trim(Trim(UCase(linha3("tipologradouro"))) + " " + Trim(UCase(linha3("logradouro"))) + " " + Trim(UCase(linha3("numero"))) + " " + Trim(UCase(linha3("complemento"))))
                        stEnderecoLinha.Item("padrao") = 0
                        stEnderecoLinha.EndEdit()
                        linha3 = Nothing
                        wtblin = dsImportaMemoria.endereco.Rows(0)
                        ' If any of number, CEP, street, street type, state or city is blank,
                        ' frmEndereco opens with the prefilled stEnderecoLinha so the user can
                        ' complete it. The row is added only if the user confirms. A complete
                        ' address is added without asking.
                        If Trim(wtblin("numero")) = "" Or Trim(wtblin("cep")) = "" Or Trim(wtblin("logradouro")) = "" Or Trim(wtblin("tipologradouro")) = "" Or Trim(wtblin("estado")) = "" Or Trim(wtblin("cidade")) = "" Then
                            stEndereco.operacao = "A"
                            stEndereco.confirma = False
                            stEndereco.mostrartipo = True
                            frmEndereco.ShowDialog()
                            If stEndereco.confirma Then
                                tbEndereco.Rows.Add(stEnderecoLinha)
                            End If
                        Else
                            tbEndereco.Rows.Add(stEnderecoLinha)
                        End If
                        wtblin = Nothing

                    End If
                End If
                Dim m As Integer
                Dim linha1 As DataRow
                ' Every imported phone is checked against tbFone by trimmed number. Rows added
                ' earlier in this loop are part of that check, so a number repeated in the import
                ' is added only once.
                For m = 0 To dsImportaMemoria.fones.Rows.Count - 1
                    linha1 = dsImportaMemoria.fones.Rows(m)
                    wl_achou = True
                    If tbFone.Rows.Count <> 0 Then
                        Dim n As Integer
                        For n = 0 To tbFone.Rows.Count - 1
                            If Trim(tbFone.Rows(n)("fone")) = Trim(linha1("numero")) Then
                                wl_achou = False
                                Exit For
                            End If
                        Next
                    End If
                    If wl_achou Then
                        stFoneLinha = tbFone.NewRow
                        stFoneLinha.BeginEdit()
                        ' The imported phone type is copied as is, with no remapping, unlike sex
                        ' and marital status.
                        stFoneLinha.Item("codtipofone") = linha1("tipo")
                        stFoneLinha.Item("fone") = Trim(linha1("numero"))
                        stFoneLinha.Item("obs") = ""
                        stFoneLinha.EndEdit()
                        tbFone.Rows.Add(stFoneLinha)
                    End If
                    linha1 = Nothing
                Next
                ' Only the first imported e-mail is used. It is compared with existing entries
                ' exactly, without Trim or case folding, and is stored with internet type 1.
                If dsImportaMemoria.internet.Rows.Count <> 0 Then
                    Dim linha2 As DataRow
                    linha2 = dsImportaMemoria.internet.Rows(0)
                    wl_achou = True
                    If tbInternet.Rows.Count <> 0 Then
                        Dim n As Integer
                        For n = 0 To tbInternet.Rows.Count - 1
                            If tbInternet.Rows(n)("internet") = linha2("email") Then
                                wl_achou = False
                                Exit For
                            End If
                        Next
                    End If
                    If wl_achou Then
                        stInternetLinha = tbInternet.NewRow
                        stInternetLinha.BeginEdit()
                        stInternetLinha.Item("codtipointernet") = 1
                        stInternetLinha.Item("internet") = linha2("email")
                        stInternetLinha.Item("obs") = ""
                        stInternetLinha.EndEdit()
                        tbInternet.Rows.Add(stInternetLinha)
                    End If
                    linha2 = Nothing
                End If
                ' Commits the pending edit on the client binding source so the bound controls
                ' reflect the values written directly into tbCliente.Rows(0).
                BindingSourceCliente.EndEdit()
            Catch ex As Exception
                ' Any failure stops the remaining steps and shows Err.Description. Fields and rows
                ' already copied before the failure stay in the form tables.
                erro_comum(Err.Description)
            End Try
        End If
    End Sub

    Private Sub SimpleButton17_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton17.Click
        ' Does nothing unless GridView4 has a valid selected row. wn_linhadev supplies the
        ' tbEndereco index of that row.
        If Not linha_valida(GridView4) Then Exit Sub
        Dim wc_endereco As String = ""

        Dim pLinha As DataRow = tbEndereco.Rows(wn_linhadev(GridView4))

        ' Joins street type, street, number, district, city and state with spaces. The complement
        ' and the CEP are left out of the map query.
        wc_endereco = pLinha("tipologradouro") & " " & pLinha("logradouro") & " " & pLinha("numero") & " " & pLinha("bairro") & " " & pLinha("cidade") & " " & pLinha("estado")
        pLinha = Nothing

        abrir_mapa_google(wc_endereco)
    End Sub
    Private Sub LookUpEdit10_EditValueChanged(sender As Object, e As System.EventArgs) Handles LookUpEdit10.EditValueChanged
        ' While wl_primeira is set the handler returns at once, so a code assigned during that
        ' phase is not overwritten.
        If wl_primeira Then Exit Sub

        ' For operations "I" and "D", value 1 always gets the new code. Other values get a blank
        ' field when sugerircodigoefetivo is set, and the new code otherwise. For any other
        ' operation, value 1 fills the new code only into an empty field, and other values restore
        ' the code loaded with the record.
        If stCliente.operacao = "I" Or stCliente.operacao = "D" Then
            If LookUpEdit10.EditValue = 1 Then
                txtCodigoCliente.Text = wc_novocodigocliente
            Else
                If stCliente.sugerircodigoefetivo Then
                    txtCodigoCliente.Text = ""
                Else
                    txtCodigoCliente.Text = wc_novocodigocliente
                End If
            End If
        Else
            If LookUpEdit10.EditValue = 1 Then
                If Trim(txtCodigoCliente.Text) = "" Then
                    txtCodigoCliente.Text = wc_novocodigocliente
                End If
            Else
                txtCodigoCliente.Text = wc_codigoclienteload
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the shared external registration dialog set up for the a_profissao table. On
    ''' confirmation, appends the returned code and description to the lookup table and selects the
    ''' new entry in the client row and in LookUpEdit4.
    ''' </summary>
    Private Sub GroupControl19_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl19.CustomButtonClick
        stFormulario.titulo = "Profissão"
        stFormulario.descricao = ""
        stFormulario.tamanho = 60
        stFormulario.tabela_sql = "a_profissao"
        stFormulario.campodescricao = "descricao"
        stFormulario.confirmaexterno = False
        frmCadastroPadraoExterno.ShowDialog()
        If stFormulario.confirmaexterno Then
            dsClienteWeb.Tables("a_profissao").Rows.Add()
            Dim linha As DataRow = dsClienteWeb.Tables("a_profissao").Rows(dsClienteWeb.Tables("a_profissao").Rows.Count - 1)
            linha("codigo") = stFormulario.codigo
            linha("descricao") = stFormulario.descricao
            linha = Nothing
            ' AcceptChanges marks the appended lookup row as unchanged, so it is not treated as a
            ' pending insert of dsClienteWeb.
            dsClienteWeb.Tables("a_profissao").AcceptChanges()
            tbCliente.Rows(0)("codprofissao") = stFormulario.codigo
            LookUpEdit4.EditValue = stFormulario.codigo
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the profession button, for the a_atividade table, the codatividade field and
    ''' LookUpEdit9.
    ''' </summary>
    Private Sub GroupControl39_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl39.CustomButtonClick
        stFormulario.titulo = "Ramo de Atividade"
        stFormulario.descricao = ""
        stFormulario.tamanho = 60
        stFormulario.tabela_sql = "a_atividade"
        stFormulario.campodescricao = "descricao"
        stFormulario.confirmaexterno = False
        frmCadastroPadraoExterno.ShowDialog()
        If stFormulario.confirmaexterno Then
            dsClienteWeb.Tables("a_atividade").Rows.Add()
            Dim linha As DataRow = dsClienteWeb.Tables("a_atividade").Rows(dsClienteWeb.Tables("a_atividade").Rows.Count - 1)
            linha("codigo") = stFormulario.codigo
            linha("descricao") = stFormulario.descricao
            linha = Nothing
            dsClienteWeb.Tables("a_atividade").AcceptChanges()
            tbCliente.Rows(0)("codatividade") = stFormulario.codigo
            LookUpEdit9.EditValue = stFormulario.codigo
        End If
    End Sub
    Private Sub DateEdit2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles DateEdit2.EditValueChanged
        Dim wn_ano As Integer = 0
        ' With no client row loaded the age shows 0.
        If tbCliente.Rows.Count = 0 Then
            lblIdade.Text = "0"
        Else
            wn_ano = calcula_idade(DateEdit2.DateTime)
            ' Results above 200 years are shown as 0 rather than displayed.
            If wn_ano > 200 Then
                lblIdade.Text = "0"
            Else
                lblIdade.Text = wn_ano
            End If
        End If
    End Sub

    Private Sub txtCodigoCliente_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        ' so_numeros_dev decides whether the key is rejected. Setting Handled to True discards the
        ' character before it reaches the text box.
        e.Handled = so_numeros_dev(e, txtCodigoCliente)
    End Sub



    Private Sub cmdFonteMais_Click(sender As System.Object, e As System.EventArgs) Handles cmdFonteMais.Click
        ' The font size grows by one per click up to 22. The font is recreated with Tahoma on each
        ' click, even when the size is already at its limit.
        If wn_font < 22 Then
            wn_font = wn_font + 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub cmdFonteMenos_Click(sender As System.Object, e As System.EventArgs) Handles cmdFonteMenos.Click

        ' The font size shrinks by one per click down to 8, so the two buttons keep wn_font within
        ' 8 to 22.
        If wn_font > 8 Then
            wn_font = wn_font - 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

End Class
