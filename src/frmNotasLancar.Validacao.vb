' Handles installment deletion, cancelling, pre-save checks and net-value upkeep for a payable
' entry whose header sits in the form's editors and whose installments sit in tbTitulo behind
' GridView1. Change detection compares the editors against the loaded header row in tbCPNota and
' compares tbTitulo against the snapshot in tbTituloCompara, and cancelling relies on both checks.
' A cod_status of 2 marks a settled installment, and both delete actions refuse to touch settled
' rows. The net value in CalcEdit3 is recomputed whenever the gross or discount changes.
Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' The row index comes from wn_linhadev, which maps the grid's focused row to a row of
        ' tbTitulo; the same index is reused for the delete below.
        If tbTitulo.Rows(wn_linhadev(GridView1))("cod_status") = 2 Then
            mensagem("Excluir Parcela", "Parcelas baixadas não podem ser excluídas.")
            Exit Sub
        End If
        If confirma("Excluir", "Deseja excluir Parcela número " & tbTitulo.Rows(wn_linhadev(GridView1))("nparcela") & " ?", True) = False Then Exit Sub
        tbTitulo.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges right after Delete removes the row from tbTitulo instead of leaving it
        ' marked Deleted, so Rows.Count drops and the count check in verifica_altera_titulo
        ' reports the change.
        tbTitulo.AcceptChanges()
    End Sub

    Private Sub navExcluirTodasLinhas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirTodasLinhas.LinkClicked
        ' An empty table returns silently, with no prompt.
        If tbTitulo.Rows.Count = 0 Then Exit Sub
        If verifica_titulo_baixado() Then
            mensagem("Excluir Todas Parcelas", "Existem parcelas baixadas. Não pode ser feita a exclusão de todas as parcelas.")
            Exit Sub
        End If
        If confirma("Excluir", "Deseja excluir todas Parcelas ?", True) = False Then Exit Sub
        ' If even one row is settled, nothing is cleared, so deletion is all or none.
        tbTitulo.Rows.Clear()
        tbTitulo.AcceptChanges()
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Or is not short-circuiting, so both checks always run, and verifica_altera_titulo's
        ' EndEdit commits any pending grid edit first. If the user declines, the form stays open.
        If verifica_altera_cabecalho() = True Or verifica_altera_titulo() = True Then
            If confirma("Cancelar", "Deseja sair sem salvar as alterações ?", True) = True Then Me.Dispose()
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure shows its message and returns False. A lookup
    ''' EditValue of 0 counts as no selection. The last two checks only ask for confirmation and can
    ''' be overridden.
    ''' </summary>
    Function consiste_campos() As Boolean
        'LookUpEdit1 | CENTRO DE CUSTO
        If LookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o CENTRO DE CUSTO.")
            Return False
        End If
        If SearchLookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta.")
            Return False
        End If

        If CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o VALOR BRUTO.")
            Return False
        End If

        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o VALOR LÍQUIDO.")
            Return False
        End If

        If tbTitulo.Rows.Count = 0 Then
            mensagem("Atenção!", "O lançamento deve ter pelo menos uma parcela para ser salvo.")
            Return False
        End If

        If RadioGroup1.EditValue = "S" Then
            ' A count of 0 was already rejected above, so this prompt fires only for two or more
            ' installments.
            If tbTitulo.Rows.Count <> 1 Then
                If confirma("Lançamento Automático", "Não é aconselhável fazer LANÇAMENTO AUTOMÁTICO para contas com mais de uma parcela. Deseja salvar mesmo assim ?", True) = False Then
                    Return False
                End If
            End If
        End If

        ' A single negative value among gross, discount or net triggers the prompt.
        If CalcEdit1.Value < 0 Or CalcEdit2.Value < 0 Or CalcEdit3.Value < 0 Then
            If confirma("Valores Negativos", "Existem valores negativos no lançamento. Deseja salvar mesmo assim ?", True) = False Then
                Return False
            End If
        End If

        Return True
    End Function

    Function verifica_altera_cabecalho() As Boolean
        verifica_altera_cabecalho = False
        ' A codnota of 0 means an unsaved entry, so the header always counts as changed.
        If stPagarNota.codnota = 0 Then
            verifica_altera_cabecalho = True
            Exit Function
        End If
        ' Row 0 of tbCPNota holds the header as loaded, so at least one row must exist whenever
        ' codnota is nonzero. Every field is compared without early exit, and one difference is
        ' enough.
        Dim linhapag As DataRow = tbCPNota.Rows(0)
        If stPagarNota.codigofornecedor <> linhapag("cod_fornecedor") Then verifica_altera_cabecalho = True
        If DateEdit1.DateTime <> linhapag("dtemissao") Then verifica_altera_cabecalho = True
        If TextEdit1.Text <> linhapag("nota") Then verifica_altera_cabecalho = True
        If LookUpEdit1.EditValue <> linhapag("cod_ccusto") Then verifica_altera_cabecalho = True
        If SearchLookUpEdit1.EditValue <> linhapag("cod_subgrupo") Then verifica_altera_cabecalho = True
        If CalcEdit1.EditValue <> linhapag("vlbruto") Then verifica_altera_cabecalho = True
        If CalcEdit2.EditValue <> linhapag("vldesconto") Then verifica_altera_cabecalho = True
        If CalcEdit3.EditValue <> linhapag("vlliquido") Then verifica_altera_cabecalho = True
        If RadioGroup1.EditValue <> linhapag("automatico") Then verifica_altera_cabecalho = True
        If MemoEdit1.Text <> linhapag("obs") Then verifica_altera_cabecalho = True
        linhapag = Nothing
    End Function

    Function verifica_altera_titulo() As Boolean
        Dim i As Integer
        Dim Linha As DataRow

        ' Commits any in-progress grid edit into tbTitulo so the comparison sees the latest
        ' values.
        CptituloBindingSource.EndEdit()
        verifica_altera_titulo = False

        If stPagarNota.codnota = 0 Then
            verifica_altera_titulo = True
            Exit Function
        End If
        ' For example, deleting one of three loaded installments leaves 3 rows in the snapshot
        ' against 2, giving True without a field comparison.
        If tbTitulo.Rows.Count <> tbTituloCompara.Rows.Count Then
            verifica_altera_titulo = True
            Exit Function
        End If

        ' Rows are matched by position, so the same installments in a different order count as
        ' changed. The first differing field returns True, and if none differs the result stays
        ' False.
        For i = 0 To tbTitulo.Rows.Count - 1
            Linha = tbTitulo.Rows(i)
            If Linha("nparcela") <> tbTituloCompara.Rows(i)("nparcela") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("titulo") <> tbTituloCompara.Rows(i)("titulo") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("dtvencimento") <> tbTituloCompara.Rows(i)("dtvencimento") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("vloriginal") <> tbTituloCompara.Rows(i)("vloriginal") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("vldesconto") <> tbTituloCompara.Rows(i)("vldesconto") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("cod_local") <> tbTituloCompara.Rows(i)("cod_local") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            If Linha("documento") <> tbTituloCompara.Rows(i)("documento") Then
                verifica_altera_titulo = True
                Exit Function
            End If
            Linha = Nothing
        Next
    End Function

    Function verifica_titulo_baixado() As Boolean
        Dim i As Integer
        Dim Linha As DataRow

        CptituloBindingSource.EndEdit()
        verifica_titulo_baixado = False

        For i = 0 To tbTitulo.Rows.Count - 1
            Linha = tbTitulo.Rows(i)
            ' Returns True at the first settled installment found. An empty table returns False.
            If Linha("cod_status") = 2 Then
                verifica_titulo_baixado = True
                Exit Function
            End If
            Linha = Nothing
        Next
    End Function

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        ' Net equals gross minus discount. For example, 1000 minus 150 sets CalcEdit3 to 850. A
        ' value typed straight into CalcEdit3 is overwritten at the next change of either source.
        CalcEdit3.EditValue = CalcEdit1.EditValue - CalcEdit2.EditValue
    End Sub

    Private Sub CalcEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit2.EditValueChanged
        CalcEdit3.EditValue = CalcEdit1.EditValue - CalcEdit2.EditValue
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key the delete button below uses.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
