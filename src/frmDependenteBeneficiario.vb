''' <summary>
''' Edits a single dependent (stPessoas.tipo "D") or beneficiary ("B") through a one-row local
''' table, DsSegurosPessoas.seg_itensdependente, which the form's controls are bound to. Load fills
''' that row either with defaults when stPessoas.operacao is "I" or from the row selected in a
''' frmPessoas grid, and saving copies it back into frmPessoas.dsSeguro. The wl_primeira flag keeps
''' the active-status handler idle while Load fills the row. posicionar_datas_exclusao keeps the
''' exclusion and end-of-coverage dates in step with the "ativo" flag, and both buttons end by
''' disposing the form.
''' </summary>
Public Class frmDependenteBeneficiario

    ''' <summary>
    ''' True while Load fills the row, so LookUpEdit3_EditValueChanged ignores changes raised by
    ''' data binding; Load sets it to False once the row is complete.
    ''' </summary>
    Dim wl_primeira As Boolean = True
    Private Sub frmDependenteBeneficiario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mascara_cpf_cnpj(txtCPF)
        texto_frameCPF(fraCPF)

        ' The same valormensal column holds either a contribution value or a benefit percentage,
        ' so only the frame caption changes; the card frame is shown for dependents only.
        Select Case stPessoas.tipo
            Case "D"
                Me.Text = "Dependentes"
                fraMensal.Text = "Valor da Contribuição"
                fraCartao.Visible = True

            Case "B"
                Me.Text = "Beneficiários"
                fraMensal.Text = "% do Benefício"
                fraCartao.Visible = False
        End Select

        wl_primeira = True

        ' The lookup lists come from tables owned by frmPessoas.dsSeguro, so this form depends on
        ' frmPessoas having already loaded them.
        AtiporelacaoBindingSource.DataSource = frmPessoas.dsSeguro.Tables("a_tiporelacao")
        AecivilBindingSource.DataSource = frmPessoas.dsSeguro.Tables("a_ecivil")
        AsexoBindingSource.DataSource = frmPessoas.dsSeguro.Tables("a_sexo")
        AtruefalseBindingSource.DataSource = frmPessoas.dsSeguro.Tables("a_truefalse")


        'carrega tabela
        Me.DsSegurosPessoas.seg_itensdependente.Rows.Clear()
        ' Every other method addresses Rows(0), so the table is emptied first and must hold
        ' exactly this one row.
        Me.DsSegurosPessoas.seg_itensdependente.Rows.Add()

        If stPessoas.operacao = "I" Then
            With Me.DsSegurosPessoas.seg_itensdependente.Rows(0)
                ' The first tiporelacao row is the default; an empty a_tiporelacao table makes
                ' Rows(0) throw here.
                .Item("codtiporelacao") = frmPessoas.dsSeguro.Tables("a_tiporelacao").Rows(0).Item("codigo")
                .Item("nome") = ""
                .Item("cpf") = ""
                .Item("codsexo") = 1
                .Item("codecivil") = 1
                .Item("nomemae") = ""
                .Item("ativo") = True
                .Item("dtinclusao") = Today()
                .Item("dtiniciovig") = Today()
                .Item("valormensal") = 0
                .Item("cartao") = ""

            End With
        Else
            Select Case stPessoas.tipo
                Case "D"
                    ' The row index comes from wn_linhadev on the matching grid, GridView6 for
                    ' dependents and GridView5 for beneficiaries; cmdSalvar_Click uses the same
                    ' pairing when it writes back.
                    preencher_campos(frmPessoas.dsSeguro.Tables("seg_itensdependente"), wn_linhadev(frmPessoas.GridView6))
                Case "B"
                    preencher_campos(frmPessoas.dsSeguro.Tables("seg_itensbeneficiario"), wn_linhadev(frmPessoas.GridView5))
            End Select

        End If


        wl_primeira = False
        ' Runs after wl_primeira is cleared so the date frames match the loaded flag; for a new
        ' record "ativo" is True, so both dates are cleared and the frames hidden.
        posicionar_datas_exclusao(CBool(Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("ativo")))
    End Sub


    ''' <summary>
    ''' Copies each field of row wn_linha of tb into the local row; "cartao" is copied only when tb
    ''' is the dependent table. It always returns True.
    ''' </summary>
    Function preencher_campos(ByVal tb As DataTable, ByVal wn_linha As Integer) As Boolean

        With Me.DsSegurosPessoas.seg_itensdependente.Rows(0)
            .Item("codtiporelacao") = tb.Rows(wn_linha).Item("codtiporelacao")
            .Item("nome") = tb.Rows(wn_linha).Item("nome")
            .Item("cpf") = tb.Rows(wn_linha).Item("cpf")
            .Item("nascimento") = tb.Rows(wn_linha).Item("nascimento")
            .Item("codsexo") = tb.Rows(wn_linha).Item("codsexo")
            .Item("codecivil") = tb.Rows(wn_linha).Item("codecivil")
            .Item("nomemae") = tb.Rows(wn_linha).Item("nomemae")
            .Item("ativo") = tb.Rows(wn_linha).Item("ativo")
            .Item("dtinclusao") = tb.Rows(wn_linha).Item("dtinclusao")
            .Item("dtiniciovig") = tb.Rows(wn_linha).Item("dtiniciovig")
            .Item("dtexclusao") = tb.Rows(wn_linha).Item("dtexclusao")
            .Item("dtfinalvig") = tb.Rows(wn_linha).Item("dtfinalvig")
            .Item("valormensal") = tb.Rows(wn_linha).Item("valormensal")
            If tb.TableName = "seg_itensdependente" Then .Item("cartao") = tb.Rows(wn_linha).Item("cartao")

        End With
        Return True
    End Function


    ''' <summary>
    ''' Mirror of preencher_campos. In insert mode the wn_linha argument is ignored: a new row is
    ''' appended and its index, Count - 1, is written instead.
    ''' </summary>
    Function atualiza_frmPessoas(ByVal tb As DataTable, ByVal wn_linha As Integer) As Boolean

        If stPessoas.operacao = "I" Then
            tb.Rows.Add()
            wn_linha = tb.Rows.Count - 1
        End If

        With tb.Rows(wn_linha)
            .Item("codtiporelacao") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("codtiporelacao")
            .Item("nome") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("nome")
            .Item("cpf") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("cpf")
            .Item("nascimento") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("nascimento")
            .Item("codsexo") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("codsexo")
            .Item("codecivil") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("codecivil")
            .Item("nomemae") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("nomemae")
            .Item("ativo") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("ativo")
            .Item("dtinclusao") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtinclusao")
            .Item("dtiniciovig") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtiniciovig")
            .Item("dtexclusao") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtexclusao")
            .Item("dtfinalvig") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtfinalvig")
            .Item("valormensal") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("valormensal")
            If tb.TableName = "seg_itensdependente" Then .Item("cartao") = Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("cartao")

        End With
        ' AcceptChanges on the whole table marks every row, including other pending edits, as
        ' unchanged, so later change tracking will not see them as added or modified.
        tb.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' The only rule enforced is a non-blank name; the message names the dependent or beneficiary
    ''' by stPessoas.tipo.
    ''' </summary>
    Function consiste_campos() As Boolean
        With Me.DsSegurosPessoas.seg_itensdependente.Rows(0)

            If Trim(.Item("nome")) = "" Then
                mensagem("Atenção!", "Informe nome do " & IIf(stPessoas.tipo = "D", "Dependente", "Beneficiário") & ".")
                Return False
            End If

        End With
        Return True
    End Function

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        ' EndEdit pushes the value still being typed in a bound control into the row, otherwise
        ' validation and the copy could miss the last edit.
        Me.SegitensdependenteBindingSource.EndEdit()

        If Not consiste_campos() Then Exit Sub

        Select Case stPessoas.tipo

            Case "D"
                atualiza_frmPessoas(frmPessoas.dsSeguro.Tables("seg_itensdependente"), wn_linhadev(frmPessoas.GridView6))
            Case "B"
                atualiza_frmPessoas(frmPessoas.dsSeguro.Tables("seg_itensbeneficiario"), wn_linhadev(frmPessoas.GridView5))
        End Select

        ' Reached only after a successful validation; on failure the form stays open.
        Me.Dispose()

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click


        ' confirma is reset before the dialog so that a cancelled search leaves it False and
        ' nothing is copied.
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codclirelaciona = stCliente.codcli
        frmBuscarCadastro.ShowDialog()

        If stClienteSeleciona.confirma Then


            ' codpessoa 2 is rejected, as the message states, and the row is left unchanged.
            If stClienteSeleciona.codpessoa = 2 Then
                mensagem("Atenção!", "Pessoa Jurídica não pode ser selcionada.")
                Exit Sub
            End If

            With Me.DsSegurosPessoas.seg_itensdependente.Rows(0)
                .Item("nome") = stClienteSeleciona.nome
                .Item("cpf") = stClienteSeleciona.cpfcnpj
                ' A birth date of 01/01/1800 marks "no date" and is stored as DBNull; day and
                ' month are equal, so CDate reads it the same under either date order.
                If stClienteSeleciona.nascimento = CDate("01/01/1800") Then
                    .Item("nascimento") = DBNull.Value
                Else
                    .Item("nascimento") = stClienteSeleciona.nascimento
                End If
                .Item("codsexo") = stClienteSeleciona.codsexo
                .Item("codecivil") = stClienteSeleciona.codecivil
                .AcceptChanges()

            End With

        End If


    End Sub
    Private Sub LookUpEdit3_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpEdit3.EditValueChanged
        ' Ignores the changes raised while Load is binding the row.
        If wl_primeira Then Exit Sub

        ' A null selection leaves "ativo" as it was, but the date frames are still refreshed
        ' below.
        If Not IsDBNull(LookUpEdit3.EditValue) Then
            Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("ativo") = LookUpEdit3.EditValue
        End If

        posicionar_datas_exclusao(CBool(Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("ativo")))
    End Sub
    ''' <summary>
    ''' When active, hides both date frames and clears both dates; when inactive, shows them and
    ''' fills only empty dates with today. For example, switching to inactive on a record without
    ''' dates sets both to today, and switching back clears them again, losing any dates typed
    ''' meanwhile.
    ''' </summary>
    Function posicionar_datas_exclusao(ByVal wl_ativo As Boolean) As Boolean

        fraDtExclusao.Visible = Not wl_ativo
        fraDtFinalVigencia.Visible = Not wl_ativo

        If wl_ativo Then
            Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtexclusao") = DBNull.Value
            Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtfinalvig") = DBNull.Value
        Else
            If IsDBNull(Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtexclusao")) Then Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtexclusao") = Today()
            If IsDBNull(Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtfinalvig")) Then Me.DsSegurosPessoas.seg_itensdependente.Rows(0).Item("dtfinalvig") = Today()
        End If

        Me.DsSegurosPessoas.seg_itensdependente.Rows(0).AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Nothing is written to frmPessoas before cmdSalvar_Click, so disposing here discards all
    ''' edits.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
