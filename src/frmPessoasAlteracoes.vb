''' <summary>
''' Edits one movement item in a scratch row of its own dataset, then copies the values into
''' frmPessoas.dsSeguro on save.
''' </summary>
Public Class frmPessoasAlteracoes
    Private Sub frmPessoasAlteracoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing and then adding one row leaves exactly one row, which every Rows(0) below
        ' refers to.
        DsSegurosPessoas.seg_itensmovimento.Rows.Clear()
        DsSegurosPessoas.seg_itensmovimento.Rows.Add()
        ' Any operation other than "I" or "A" leaves the row's fields unset.
        Select Case stPessoas.operacao
            Case "I"
                With DsSegurosPessoas.seg_itensmovimento.Rows(0)
                    .Item("data") = Today
                    .Item("descricao") = ""
                End With
            Case "A"
                With DsSegurosPessoas.seg_itensmovimento.Rows(0)
                    ' The index from wn_linhadev on GridView7 is used directly as a position in
                    ' the table's Rows, so grid and table order must match.
                    .Item("data") = frmPessoas.dsSeguro.Tables("seg_itensmovimento").Rows(wn_linhadev(frmPessoas.GridView7))("data")
                    .Item("descricao") = frmPessoas.dsSeguro.Tables("seg_itensmovimento").Rows(wn_linhadev(frmPessoas.GridView7))("descricao")
                End With
        End Select
    End Sub
    Function consiste_campos() As Boolean
        With DsSegurosPessoas.seg_itensmovimento.Rows(0)
            ' Space-only text also fails, since "   " trims to "".
            If Trim(.Item("descricao")) = "" Then
                mensagem("Atenção!", "Informe da Descriçao.")
                Return False
            End If
        End With

        Return True
    End Function
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        Dim codigo As Integer

        ' EndEdit first, so pending control edits reach the row before validation reads it.
        SegitensmovimentoBindingSource.EndEdit()

        If consiste_campos() = False Then Exit Sub

        If stPessoas.operacao = "I" Then
            frmPessoas.dsSeguro.Tables("seg_itensmovimento").Rows.Add()
            ' The row just added is the last one, so its index is Count - 1.
            codigo = frmPessoas.dsSeguro.Tables("seg_itensmovimento").Rows.Count() - 1
        Else
            codigo = wn_linhadev(frmPessoas.GridView7)
        End If

        With frmPessoas.dsSeguro.Tables("seg_itensmovimento").Rows(codigo)
            .Item("data") = DsSegurosPessoas.seg_itensmovimento.Rows(0)("data")
            .Item("descricao") = DsSegurosPessoas.seg_itensmovimento.Rows(0)("descricao")
        End With
        ' AcceptChanges marks every row in the table unchanged, so this edit no longer shows as
        ' added or modified.
        frmPessoas.dsSeguro.Tables("seg_itensmovimento").AcceptChanges()

        Dispose()

    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        ' Closes without copying anything back to frmPessoas.
        Dispose()

    End Sub
End Class
