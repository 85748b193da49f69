' Edits one entry of the parent form's table, with a name, contact, phones and notes. On load it
' clears the fields when wc_operacao is "I"; otherwise it copies the row under the grid selection
' of frmAgendaFone and keeps its codigo. Confirm trims the inputs, requires a name and sends the
' entry to a save call: a local service object when wc_tipoacesso is "D", otherwise a SOAP client.
' On success the same values are written into frmAgendaFone.tbFones, so the grid shows them
' without a reload.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Math
Public Class frmAgendaFoneManutencao
    ''' <summary>
    ''' Key passed to the save call: 0 for a new entry, otherwise the codigo of the row being
    ''' edited.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmAgendaFoneManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            txtNome.Text = ""
            txtContato.Text = ""
            txtFones.Text = ""
            txtObs.Text = ""
            wn_codigo = 0
        Else
            ' The row is found through the parent grid's current selection, and confirm looks it
            ' up again the same way, so that selection must stay put while this form is open.
            Dim row As DataRow = frmAgendaFone.tbFones.Rows(wn_linhadev(frmAgendaFone.GridView1))
            txtNome.Text = row("nome")
            txtContato.Text = row("contato")
            txtFones.Text = row("fones")
            txtObs.Text = row("obs")
            wn_codigo = row("codigo")
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNome.Text = Trim(txtNome.Text)
        txtContato.Text = Trim(txtContato.Text)
        txtFones.Text = Trim(txtFones.Text)
        txtObs.Text = Trim(txtObs.Text)

        If txtNome.Text = "" Then
            mensagem("Atenção", "Informe o Nome para salvar.")
            txtNome.Focus()
            Return
        End If

        Dim dtramos As New DataTable("ramos")
        dtramos.Columns.Add("codigo", GetType(Integer))

        ' Becomes False only when the call throws; a reply with vf False is reported separately.
        Dim Vretorno = True

        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmAgendaFoneSalvar(wc_wregcliente, wn_codigo, txtNome.Text, txtContato.Text, txtFones.Text, txtObs.Text)
            Catch ex As Exception
                Vretorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WS As New webSyteLio.ServiceSoapClient
                WS = criar_obj_web(0)
                tb = WS.frmAgendaFoneSalvar(wc_wregcliente, wn_codigo, txtNome.Text, txtContato.Text, txtFones.Text, txtObs.Text)
            Catch ex As Exception
                Vretorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not Vretorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply must have a first row with vf and mensagem, plus codigo for a new entry.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
            Else
                If wc_operacao = "I" Then
                    frmAgendaFone.tbFones.Rows.Add()
                    ' Rows.Add() appends, so the new row is the last index.
                    Dim rowins As DataRow = frmAgendaFone.tbFones.Rows(frmAgendaFone.tbFones.Rows.Count - 1)
                    rowins("codigo") = tb.Rows(0)("codigo")
                    rowins("nome") = txtNome.Text
                    rowins("contato") = txtContato.Text
                    rowins("fones") = txtFones.Text
                    rowins("obs") = txtObs.Text
                    ' AcceptChanges leaves the row Unchanged, so the table holds no pending edit
                    ' for it.
                    rowins.AcceptChanges()
                Else
                    Dim rowins As DataRow = frmAgendaFone.tbFones.Rows(wn_linhadev(frmAgendaFone.GridView1))
                    rowins("nome") = txtNome.Text
                    rowins("contato") = txtContato.Text
                    rowins("fones") = txtFones.Text
                    rowins("obs") = txtObs.Text
                    rowins.AcceptChanges()
                End If
                ' The form closes only after a successful save; on any error it stays open for
                ' another try.
                Me.Dispose()
            End If

        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
        Return
    End Sub

End Class
