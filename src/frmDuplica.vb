' Shows a confirmation dialog for renewing ("R"), endorsing ("E") or cancelling ("C") an insurance
' proposal, and on confirmation asks a service to duplicate it. The load step picks the wording
' from stDuplica.tipoproposta and, when stUsuario.confirmaduplica is set, keeps the confirm button
' disabled until the acknowledgment box is ticked. Confirming builds a one-column list of table
' names for stDuplica.tiporamo and sends it with the proposal key to dsSeguros_DuplicaProposta,
' either the local object or a SOAP client depending on wc_tipoacesso. The outcome is left in the
' shared stDuplica fields (confirma, chavepropostagerada) before the form disposes itself.
Imports DevExpress.XtraEditors

Public Class frmDuplica
    Private Sub frmDuplica_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Initial focus goes to SimpleButton2, whose click cancels, rather than to the confirm
        ' button.
        SimpleButton2.Focus()

    End Sub
    Private Sub frmDuplica_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When acknowledgment is required, confirm starts disabled and only
        ' CheckEdit1_CheckedChanged can enable it.
        If stUsuario.confirmaduplica Then
            fraConfirmaDuplica.Visible = True
            SimpleButton1.Enabled = False
        Else
            fraConfirmaDuplica.Visible = False
            SimpleButton1.Enabled = True

        End If

        ' Any other tipoproposta value leaves the labels and checkbox with their designer text.
        Select Case stDuplica.tipoproposta
            Case "R" '-------------RENOVAÇÃO--------------
                LabelControl1.Text = "Confirma renovação do seguro ?"
                LabelControl2.Text = "Renovação"
                CheckEdit1.Text = "Estou ciente que após confirmação, o seguro será RENOVADO."

            Case "E" '-------------endosso--------------------
                LabelControl1.Text = "Confirma endosso do seguro ?"
                LabelControl2.Text = "Endosso"
                CheckEdit1.Text = "Estou ciente que após confirmação, o seguro será ENDOSSADO."

            Case "C" '-------------cancelamento--------------------
                LabelControl1.Text = "Confirma cancelamento do seguro ?"
                LabelControl2.Text = "Cancelamento"
                CheckEdit1.Text = "Estou ciente que após confirmação, o seguro será CANCELADO."

        End Select


    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Cancelling records a negative answer in the shared structure and closes the form.
        stDuplica.confirma = False
        Dispose()

    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        ' verificar tabelas do ramo
        Dim w_tabelas As DataTable = New DataTable("tabelas")
        w_tabelas.Columns.Add("nome", GetType(String))


        ' Each branch type lists its own item table plus, for every type but 7, the shared
        ' coverage and clause tables; e.g. tiporamo 2 yields three rows: seg_itenslocal,
        ' seg_itenscobertura, seg_itensclausula. An unmatched tiporamo sends the table with no
        ' rows.
        Select Case stDuplica.tiporamo

            Case 1
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensauto"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscondutor"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensperfil"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensacessorios"

            Case 2
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenslocal"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

            Case 3
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensdescricao"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

            Case 4
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenspessoas"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensdependente"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensbeneficiario"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensmovimento"

            Case 5
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensaluguel"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenslocador"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenslocatario"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensimobiliaria"

            Case 6
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensviagem"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensacompanhante"


            Case 7
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensconsorcio"

            Case 8
                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensprevidencia"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"

                w_tabelas.Rows.Add()
                w_tabelas.Rows(w_tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"

        End Select

        ' Stays True unless the service call throws; any exception, whether from connection or
        ' from the service, ends in the same generic message below.
        Dim wgravou As Boolean = True

        Dim wdtProposta As New DataTable

        ' "D" calls the in-process webservicelocal object; every other value goes through the SOAP
        ' client returned by criar_obj_web(0).
        If wc_tipoacesso = "D" Then  ' tipo local

            Try
                exibir_aguardando()
                wdtProposta = webservicelocal.dsSeguros_DuplicaProposta(wc_wregcliente, stDuplica.tipoproposta, stDuplica.chaveproposta, stDuplica.tiporamo, w_tabelas, stUsuario.codigo)

            Catch ex As Exception
                wgravou = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim wobjWEB As New webSyteLio.ServiceSoapClient
                wobjWEB = criar_obj_web(0)
                wdtProposta = wobjWEB.dsSeguros_DuplicaProposta(wc_wregcliente, stDuplica.tipoproposta, stDuplica.chaveproposta, stDuplica.tiporamo, w_tabelas, stUsuario.codigo)

            Catch ex As Exception
                wgravou = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' On failure the form stays open and stDuplica.confirma keeps whatever value it had, so
        ' the user can retry or cancel.
        If Not wgravou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The service reply is read from its first row: vf flags success, mensagem carries the
        ' error text, codigo the key of the newly generated proposal.
        If wdtProposta.Rows(0)("vf") = False Then
            ' A refused duplication shows the service's message and leaves the form open.
            erro_comum(wdtProposta.Rows(0)("mensagem"))

        Else
            ' The new key is stored before confirma is set and the form disposed.
            stDuplica.chavepropostagerada = wdtProposta.Rows(0)("codigo")
            stDuplica.confirma = True
            Dispose()

        End If


    End Sub
    ''' <summary>
    ''' Appends one row to tbDestino copying row wn_linha of tbOrigem column by column, matching
    ''' columns by position, so both tables need the same column order. Always returns True.
    ''' </summary>
    Public Function duplica_tabela(tbOrigem As DataTable, tbDestino As DataTable, wn_linha As Integer, wc_campochave As String) As Boolean

        tbDestino.Rows.Add()

        For w_numcampo = 0 To tbOrigem.Columns.Count - 1
            With tbDestino.Rows(tbDestino.Rows.Count - 1)
                ' The key column is skipped so the new row keeps its own default or generated key;
                ' e.g. with columns id, nome, valor and wc_campochave "id", only nome and valor
                ' are copied.
                If tbOrigem.Columns(w_numcampo).ColumnName = wc_campochave Then

                Else
                    .Item(w_numcampo) = tbOrigem.Rows(wn_linha).Item(w_numcampo)
                End If

            End With


        Next
        Return True

    End Function

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Ticking enables confirm and unticking disables it again, so the button tracks the box at
        ' all times.
        SimpleButton1.Enabled = CheckEdit1.Checked
    End Sub
End Class
