' Dialog for adding or editing one history entry of the record held in stSinistro. On load, the
' fields are either blank (operation "I") or filled from the focused grid row of
' frmSinistroHistorico.tbMovimento. Confirm validates the text, sends it to a web service, and
' then mirrors the saved entry into that shared table. wn_codigohistorico links the two steps: it
' stays zero for a new entry and holds the existing code when editing.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Public Class frmSinistroHistoricoManutencao

    ''' <summary>
    ''' Zero marks a new entry; Confirm sends this value to the service and uses it to choose
    ''' between appending a row and updating one.
    ''' </summary>
    Private wn_codigohistorico As Integer = 0
    Private Sub frmSinistroHistoricoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any value other than "S" gets the third-party title.
        If stSinistro.tipohistorico = "S" Then
            Me.Text = "Histórico do Sinistro - Segurado"
        Else
            Me.Text = "Histórico do Sinistro - Terceiro"
        End If


        If wc_operacao = "I" Then
            dtHistorico.DateTime = Today
            RichTextBox1.Text = ""
        Else
            ' The row index comes from the grid's current selection through wn_linhadev, and
            ' Confirm looks it up again, so the update lands on whichever row is selected at that
            ' moment.
            With frmSinistroHistorico.tbMovimento.Rows(wn_linhadev(frmSinistroHistorico.GridView1))
                wn_codigohistorico = .Item("codigo")
                dtHistorico.DateTime = .Item("dtmovimento")
                RichTextBox1.Text = .Item("descricao")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim fl_gravar As Boolean
        Dim tb As New DataTable

        ' Trimming before the check makes a description of only spaces count as empty.
        RichTextBox1.Text = Trim(RichTextBox1.Text)

        If RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do histórico.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Confirma o histórico para o sinistro ?", True) Then
            Exit Sub
        End If

        Dim wd_dtmovimento As Date = data12(dtHistorico.DateTime)
        fl_gravar = True

        ' "D" calls webservicelocal; other values build a SOAP client through criar_obj_web(0).
        ' Both calls take the same arguments, and any exception only clears fl_gravar, while
        ' Finally always closes the wait indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmSinistroHistorico_Incluir(wc_wregcliente, stSinistro.codigo, RichTextBox1.Text,
                                                                  stUsuario.codigo, wd_dtmovimento, wn_codigohistorico,
                                                                  stSinistro.tipohistorico)
            Catch ex As Exception
                fl_gravar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient
                webSyteLio = criar_obj_web(0)
                tb = webSyteLio.frmSinistroHistorico_Incluir(wc_wregcliente, stSinistro.codigo, RichTextBox1.Text,
                                                                stUsuario.codigo, wd_dtmovimento, wn_codigohistorico,
                                                                stSinistro.tipohistorico)
            Catch ex As Exception
                fl_gravar = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not fl_gravar Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply is a one-row table: vf flags success and mensagem carries the error text.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If


        ' For a new entry, the code the service assigned is copied into the appended row, and the
        ' time column is stamped from the current clock.
        If wn_codigohistorico = 0 Then

            'passar dados para gridview incluir cadastro
            frmSinistroHistorico.tbMovimento.Rows.Add() 'add newrow no datatable
            With frmSinistroHistorico.tbMovimento.Rows(frmSinistroHistorico.tbMovimento.Rows.Count - 1)
                .Item("codigo") = tb.Rows(0).Item("codigo")
                .Item("cod_processo") = stSinistro.codigo
                .Item("dtmovimento") = dtHistorico.DateTime
                .Item("hrmovimento") = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                .Item("descricao") = RichTextBox1.Text
                .Item("cod_usuario") = stUsuario.codigo
            End With

        Else
            With frmSinistroHistorico.tbMovimento.Rows(wn_linhadev(frmSinistroHistorico.GridView1))
                .Item("dtmovimento") = dtHistorico.DateTime
                .Item("descricao") = RichTextBox1.Text
            End With

        End If

        ' Accepting changes leaves the appended or edited row marked unchanged in the table.
        frmSinistroHistorico.tbMovimento.AcceptChanges()
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without calling the service or touching tbMovimento.
        Me.Dispose()
    End Sub

End Class
