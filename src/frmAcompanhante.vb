''' <summary>
''' Edits one acompanhante record for frmViagem through a one-row local table that serves as a
''' buffer for the bound controls. On load the buffer gets defaults when stPessoas.operacao is "I",
''' and otherwise a copy of the frmViagem row picked through GridView6. Saving checks the name,
''' copies the buffer back into frmViagem's table (appending a row when inserting) and closes the
''' form. A lookup button can refill the buffer from a client chosen in frmBuscarCadastro. The form
''' relies on stPessoas and stClienteSeleciona, which are shared with other forms.
''' </summary>
Public Class frmAcompanhante
    Private Sub frmAcompanhante_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Chama rotina para máscara de cpf/cnpj 
        Call mascara_cpf_cnpj(txtCPF)
        Call texto_frameCPF(fraCPF)

        ' The lookup binding sources point straight at tables in frmViagem's dataset, so the
        ' combos list the same data frmViagem holds.
        AtiporelacaoBindingSource.DataSource = frmViagem.dsSeguro.Tables("a_tiporelacao")
        AecivilBindingSource.DataSource = frmViagem.dsSeguro.Tables("a_ecivil")
        AsexoBindingSource.DataSource = frmViagem.dsSeguro.Tables("a_sexo")

        ' Clearing and then adding leaves exactly one row at index 0, which every other method
        ' reads through Rows(0).
        DsSegurosViagem.seg_itensacompanhante.Rows.Clear()
        DsSegurosViagem.seg_itensacompanhante.Rows.Add()
        ' In insert mode, codtiporelacao takes the first code in a_tiporelacao, so that table
        ' needs at least one row. nascimento and rg_data stay unset.
        If stPessoas.operacao = "I" Then
            With DsSegurosViagem.seg_itensacompanhante.Rows(0)
                .Item("codtiporelacao") = frmViagem.dsSeguro.Tables("a_tiporelacao").Rows(0)("codigo")
                .Item("nome") = ""
                .Item("cpf") = ""
                .Item("codsexo") = 1
                .Item("codecivil") = 1
                .Item("nomemae") = ""
                .Item("rg_numero") = ""
                .Item("rg_orgao") = ""
            End With
        Else
            ' Other operations load the row whose index wn_linhadev returns for GridView6.
            Call preencher_campos(frmViagem.dsSeguro.Tables("seg_itensacompanhante"), wn_linhadev(frmViagem.GridView6))
        End If

    End Sub

    ''' <summary>
    ''' Copies the same ten columns that atualiza_frmViagem writes back, from row wn_linha of tb
    ''' into the buffer. It always returns True.
    ''' </summary>
    Function preencher_campos(ByVal tb As DataTable, ByVal wn_linha As Integer) As Boolean
        With DsSegurosViagem.seg_itensacompanhante.Rows(0)
            .Item("codtiporelacao") = tb.Rows(wn_linha).Item("codtiporelacao")
            .Item("nome") = tb.Rows(wn_linha).Item("nome")
            .Item("cpf") = tb.Rows(wn_linha).Item("cpf")
            .Item("nascimento") = tb.Rows(wn_linha).Item("nascimento")
            .Item("codsexo") = tb.Rows(wn_linha).Item("codsexo")
            .Item("codecivil") = tb.Rows(wn_linha).Item("codecivil")
            .Item("nomemae") = tb.Rows(wn_linha).Item("nomemae")
            .Item("rg_numero") = tb.Rows(wn_linha).Item("rg_numero")
            .Item("rg_orgao") = tb.Rows(wn_linha).Item("rg_orgao")
            .Item("rg_data") = tb.Rows(wn_linha).Item("rg_data")
        End With
        Return True
    End Function

    ''' <summary>
    ''' In insert mode the passed index is ignored and the new last row is used. With 3 rows, Add
    ''' makes 4 and wn_linha becomes 3.
    ''' </summary>
    Function atualiza_frmViagem(ByVal tb As DataTable, ByVal wn_linha As Integer) As Boolean
        If stPessoas.operacao = "I" Then
            tb.Rows.Add()
            wn_linha = tb.Rows.Count - 1
        End If
        With tb.Rows(wn_linha)
            .Item("codtiporelacao") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("codtiporelacao")
            .Item("nome") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("nome")
            .Item("cpf") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("cpf")
            .Item("nascimento") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("nascimento")
            .Item("codsexo") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("codsexo")
            .Item("codecivil") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("codecivil")
            .Item("nomemae") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("nomemae")
            .Item("rg_numero") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("rg_numero")
            .Item("rg_orgao") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("rg_orgao")
            .Item("rg_data") = DsSegurosViagem.seg_itensacompanhante.Rows(0).Item("rg_data")
        End With
        ' AcceptChanges marks every row of tb as unchanged, so the edit is not left pending in
        ' that table.
        tb.AcceptChanges()
        Return True
    End Function

    Function consiste_campos() As Boolean
        With DsSegurosViagem.seg_itensacompanhante.Rows(0)
            If Trim(.Item("nome")) = "" Then
                Call mensagem("Atenção!", "Informe nome do acompanhante.")
                Return False
            End If
        End With
        Return True
    End Function

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' EndEdit pushes uncommitted control edits into the buffer row before consiste_campos
        ' reads it.
        SegitensacompanhanteBindingSource.EndEdit()

        'Chama rotina para consistir campos
        If Not consiste_campos() Then
            ' On a failed check the form stays open with its edits intact.
            Exit Sub
        End If

        Call atualiza_frmViagem(frmViagem.dsSeguro.Tables("seg_itensacompanhante"), wn_linhadev(frmViagem.GridView6))
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'Rotina para seleção de clientes
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codclirelaciona = stCliente.codcli
        frmBuscarCadastro.ShowDialog()

        If stClienteSeleciona.confirma Then
            'Não aceita pessoa juridica como acompanhante
            If stClienteSeleciona.codpessoa = ePessoas.Juridico Then
                Call mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
                Exit Sub
            End If

            With DsSegurosViagem.seg_itensacompanhante.Rows(0)
                .Item("nome") = stClienteSeleciona.nome
                .Item("cpf") = stClienteSeleciona.cpfcnpj
                ' The date 01/01/1800 acts as the no-date marker and is stored as DBNull.
                If stClienteSeleciona.nascimento = CDate("01/01/1800") Then
                    .Item("nascimento") = System.DBNull.Value
                Else
                    .Item("nascimento") = stClienteSeleciona.nascimento
                End If
                ' The lookup leaves nomemae and codtiporelacao as they were.
                .Item("codsexo") = stClienteSeleciona.codsexo
                .Item("codecivil") = stClienteSeleciona.codecivil
                .Item("rg_numero") = stClienteSeleciona.rgnumero
                .Item("rg_orgao") = stClienteSeleciona.rgorgao
                If stClienteSeleciona.rgdata = CDate("01/01/1800") Then
                    .Item("rg_data") = System.DBNull.Value
                Else
                    .Item("rg_data") = stClienteSeleciona.rgdata
                End If
                .AcceptChanges()
            End With
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes the form without writing the buffer back, so frmViagem's table is
        ' unchanged.
        Me.Dispose()
    End Sub

End Class
