' Manages the mailing list held in tbMala, whose boolean "ok" column marks the selected rows.
' Marking sets "ok" only on rows with a non-empty address, while unmarking clears every row.
' Sending copies the marked rows that have an address into a six-column table and posts it to
' CadastrarCentralImpressao, then reports the "vf" and "mensagem" fields it returns. Letter
' printing counts every marked row, whether or not it has an address, and runs only if the
' remitter/text dialog set stMail.confirma to True.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Controls
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.ServiceModel
Imports SyteLio.MalaDireta

Partial Public Class frmImpParcela
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    Private Sub rNumero_CheckedChanged(sender As Object, e As EventArgs) Handles rNumero.CheckedChanged
        ' The number field can be edited only while its radio option is checked.
        cNumero.Enabled = rNumero.Checked
    End Sub

    Private Sub rForma_CheckedChanged(sender As Object, e As EventArgs) Handles rForma.CheckedChanged
        habilita_desabilita_check(rForma.Checked, cForma)
    End Sub

    Private Sub navEnviar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim reg As Integer = 0
        ' This uses the same filter as popular_tabela_envio, so the count in the confirmation
        ' equals the rows sent. For example, 5 marked rows of which 2 have a null or blank address
        ' give reg = 3, and three rows are posted.
        reg = verifica_marcados_envio()
        If reg = 0 Then
            Rotinas.mensagem("Atenção!", "Não existem registros marcados para enviar para Central de Impressão. O cliente deve ter endereço cadastrado para que o envio seja feito.")
            Exit Sub
        End If
        If Not Rotinas.confirma("Envio Central", "Confirma envio de " & reg & " endereço(s) para a Central de Impressão ?", True) Then
            Exit Sub
        End If
        ' The column names match the tbMala fields that popular_tabela_envio copies one-to-one.
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("nome", GetType(String))
        tbEnvio.Columns.Add("endereco", GetType(String))
        tbEnvio.Columns.Add("bairro", GetType(String))
        tbEnvio.Columns.Add("cidade", GetType(String))
        tbEnvio.Columns.Add("estado", GetType(String))
        tbEnvio.Columns.Add("cep", GetType(String))
        popular_tabela_envio(tbEnvio)
        ' Commits the added rows so the table carries no pending row states when it is passed to
        ' the service.
        tbEnvio.AcceptChanges()
        ' vok becomes False if either call throws. Any exception is then reported as a connection
        ' failure, and Finally closes the wait indicator in every case.
        Dim vok As Boolean = True
        Dim tbRet As New DataTable
        ' The access type "D" calls webservicelocal directly; any other value goes through a SOAP
        ' client.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRet = webservicelocal.CadastrarCentralImpressao(VariaveisPublicas.wc_wregcliente, tbEnvio)
            Catch ex As Exception
                vok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient()
                ' The call uses the client returned by Rotinas.criar_obj_web(0), which replaces
                ' the instance built on the line above.
                ws = Rotinas.criar_obj_web(0)

                tbRet = ws.CadastrarCentralImpressao(VariaveisPublicas.wc_wregcliente, tbEnvio)
            Catch ex As Exception
                vok = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not vok Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The result is read from its first row. A False "vf" shows the service's "mensagem"
            ' and skips the success message.
            If tbRet.Rows(0).Item("vf") = False Then
                Rotinas.erro_comum(tbRet.Rows(0).Item("mensagem"))
                Exit Sub
            End If
            Rotinas.mensagem("Atencão!", "Endereços cadastrados na Central de Impressão.")
        End If
    End Sub

    ''' <summary>
    ''' Appends marked tbMala rows with a non-null, non-empty address, in table order. Other rows
    ''' are skipped without notice. The return value is True in every case.
    ''' </summary>
    Function popular_tabela_envio(tbEnvio As DataTable) As Boolean
        Dim Contador As Integer
        For Contador = 0 To tbMala.Rows.Count - 1
            If tbMala.Rows(Contador).Item("ok") = True Then
                If Not IsDBNull(tbMala.Rows(Contador).Item("endereco")) Then
                    If tbMala.Rows(Contador).Item("endereco") <> "" Then
                        tbEnvio.Rows.Add()
                        With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                            .Item("nome") = tbMala.Rows(Contador).Item("nome")
                            .Item("endereco") = tbMala.Rows(Contador).Item("endereco")
                            .Item("bairro") = tbMala.Rows(Contador).Item("bairro")
                            .Item("cidade") = tbMala.Rows(Contador).Item("cidade")
                            .Item("estado") = tbMala.Rows(Contador).Item("estado")
                            .Item("cep") = tbMala.Rows(Contador).Item("cep")
                        End With
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Counts rows by the same rule that popular_tabela_envio uses to copy them, so the
    ''' confirmation and the send agree.
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim Contador As Integer
        Dim reg As Integer = 0
        For Contador = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(Contador)
                If .Item("ok") = True Then
                    If Not IsDBNull(.Item("endereco")) Then
                        If .Item("endereco") <> "" Then
                            reg = reg + 1
                        End If
                    End If
                End If
            End With
        Next
        verifica_marcados_envio = reg
    End Function

    ''' <summary>
    ''' Unlike verifica_marcados_envio, this does not require an address, so letters can include
    ''' rows that sending would leave out.
    ''' </summary>
    Function verifica_marcados_carta() As Integer
        Dim Contador As Integer
        Dim reg As Integer = 0
        For Contador = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(Contador)
                If .Item("ok") = True Then
                    reg = reg + 1
                End If
            End With
        Next
        verifica_marcados_carta = reg
    End Function

    Private Sub navMarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim Contador As Integer
        For Contador = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(Contador)
                ' Rows with no address keep whatever "ok" value they already had.
                If Not IsDBNull(.Item("endereco")) Then
                    If .Item("endereco") <> "" Then
                        .Item("ok") = True
                    End If
                End If
            End With
        Next
        ' Clears the row states so the new marks are not held as pending changes.
        tbMala.AcceptChanges()
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim Contador As Integer
        For Contador = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(Contador)
                ' Every row is unmarked, including those with no address.
                .Item("ok") = False
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    Private Sub navCarta_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCarta.LinkClicked
        Dim reg As Integer = 0
        reg = verifica_marcados_carta()
        If reg = 0 Then
            Rotinas.mensagem("Atenção!", "Não existem registros marcados para Impressão.")
            Exit Sub
        End If
        ' confirma is reset before the dialog opens. If the dialog is closed without setting it,
        ' the procedure exits and nothing is generated.
        VariaveisPublicas.stMail.confirma = False
        VariaveisPublicas.stMail.cod_localseleciona = 5
        VariaveisPublicas.stMail.exibirassinatura = True
        VariaveisPublicas.stMail.exibircabecalho = True
        ' The selected-fields table is emptied so the dialog starts without earlier choices.
        Me.DsMail.campos_selecionados.Rows.Clear()
        frmMailRemetenteTexto.ShowDialog()
        If VariaveisPublicas.stMail.confirma = False Then
            Exit Sub
        End If
        Dim tbEnvio As New DataTable
        ' The whole of tbMala is passed, along with the lookup tables, the "cod_produtor" key name
        ' and the letter date chosen in the dialog.
        gerar_cartas_impressas(tbMala, dsTabelas.Tables("parametros"), dsTabelas.Tables("produtores"), Me.DsMail.campos_selecionados, dsTabelas.Tables("seguradoras"), dsTabelas.Tables("ramos"), dsTabelas.Tables("seg_formapag"), "cod_produtor", VariaveisPublicas.stMail.datacarta)
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as it is currently shown, under the given title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Listagem de Endereços", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's name, the same key that cmdExcluirLayout removes.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub


End Class
