' Creates or edits one history entry of the stSinistro record, optionally linked to a third party.
' On load it fills the escolhe_terceiro lookup source and either blanks the fields for an insert
' or copies them from the row focused in frmSinistroHistoricoTerceiro's GridView1. On confirm it
' sends the entry to the server, directly or through a web service client, then mirrors the result
' into that form's tbMovimento table.
Imports DevExpress.XtraEditors

Public Class frmSinistroHistoricoTerceiroManutencao
    ''' <summary>
    ''' Zero marks a new entry. In edit mode it holds the existing row's codigo. It is sent to the
    ''' server and decides whether confirm appends a row or updates one.
    ''' </summary>
    Dim wn_codigohistorico As Integer = 0

    Private Sub frmSinistroHistoricoTerceiroManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stSinistro.tipohistorico = "S" Then
            Me.Text = "Histórico do Sinistro - Segurado"
        Else
            Me.Text = "Histórico do Sinistro - Terceiro"
        End If

        ' Row 0, with code 0 and the name "NÃO RELACIONADO", stands for no third party. Confirm
        ' turns 0 back into DBNull.
        DsSinistro.escolhe_terceiro.Rows.Clear()
        DsSinistro.escolhe_terceiro.Rows.Add()
        DsSinistro.escolhe_terceiro.Rows(0)("codigo") = 0
        DsSinistro.escolhe_terceiro.Rows(0)("nome") = "NÃO RELACIONADO"
        For i = 0 To frmSinistroHistoricoTerceiro.tbTerceiros.Rows.Count - 1
            DsSinistro.escolhe_terceiro.Rows.Add()
            With DsSinistro.escolhe_terceiro.Rows(DsSinistro.escolhe_terceiro.Rows.Count - 1)
                .Item("codigo") = frmSinistroHistoricoTerceiro.tbTerceiros.Rows(i)("codigo")
                .Item("nome") = frmSinistroHistoricoTerceiro.tbTerceiros.Rows(i)("nome")
            End With
        Next

        ' Any wc_operacao other than "I" is treated as an edit of the focused grid row.
        If wc_operacao = "I" Then
            dtHistorico.DateTime = Today
            LookUpEdit1.EditValue = 0
            RichTextBox1.Text = ""
        Else
            With frmSinistroHistoricoTerceiro.tbMovimento.Rows(wn_linhadev(frmSinistroHistoricoTerceiro.GridView1))

                wn_codigohistorico = .Item("codigo")
                dtHistorico.DateTime = .Item("dtmovimento")
                RichTextBox1.Text = .Item("descricao")
                ' A null third party is shown as 0 so the lookup selects the "NÃO RELACIONADO"
                ' row.
                If IsDBNull(.Item("codterceiro")) Then
                    LookUpEdit1.EditValue = 0
                Else
                    LookUpEdit1.EditValue = .Item("codterceiro")
                End If

            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming before the check makes whitespace-only text count as empty, and the trimmed
        ' text is what gets saved.
        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do histórico.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma o histórico para o sinistro ?", True) Then
            Exit Sub
        End If

        Dim ld_data As Date = data12(dtHistorico.DateTime)
        ' This stays True unless the call throws. Any exception is reported as a connection
        ' failure.
        Dim vf As Boolean = True
        Dim dt_Retorno As New DataTable

        If wc_tipoacesso = "D" Then  'direto
            Try

                exibir_aguardando()
                dt_Retorno = Webservicelocal.frmSinistroHistoricoTerceiro_Incluir(wc_wregcliente, stSinistro.codigo, RichTextBox1.Text, stUsuario.codigo, ld_data, wn_codigohistorico, LookUpEdit1.EditValue)
            Catch ex As Exception
                'erro de conexao'
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else 'acesso webservice
            Try
                exibir_aguardando()

                Dim _Webservice As New webSyteLio.ServiceSoapClient
                _Webservice = criar_obj_web(0)
                dt_Retorno = _Webservice.frmSinistroHistoricoTerceiro_Incluir(wc_wregcliente, stSinistro.codigo, RichTextBox1.Text, stUsuario.codigo, ld_data, wn_codigohistorico, LookUpEdit1.EditValue)
            Catch ex As Exception
                'erro de conexao'
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the vf success flag and mensagem. On failure the dialog
        ' stays open.
        If dt_Retorno.Rows(0)("vf") = False Then
            erro_comum(dt_Retorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' A new entry takes its key from the codigo returned by the server, and hrmovimento is
        ' built from the current hour and minute.
        If wn_codigohistorico = 0 Then '// DMS 0044/09050
            frmSinistroHistoricoTerceiro.tbMovimento.Rows.Add()
            With frmSinistroHistoricoTerceiro.tbMovimento.Rows(frmSinistroHistoricoTerceiro.tbMovimento.Rows.Count - 1)
                .Item("codigo") = dt_Retorno.Rows(0)("codigo")
                .Item("cod_processo") = stSinistro.codigo
                .Item("dtmovimento") = dtHistorico.DateTime
                .Item("hrmovimento") = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                .Item("descricao") = RichTextBox1.Text
                .Item("cod_usuario") = stUsuario.codigo
                If LookUpEdit1.EditValue = 0 Then
                    .Item("codterceiro") = DBNull.Value
                Else
                    .Item("codterceiro") = LookUpEdit1.EditValue
                End If
            End With
        Else
            ' Updates the row focused now, so this relies on the grid focus not having moved since
            ' load.
            With frmSinistroHistoricoTerceiro.tbMovimento.Rows(wn_linhadev(frmSinistroHistoricoTerceiro.GridView1))
                .Item("dtmovimento") = dtHistorico.DateTime
                .Item("descricao") = RichTextBox1.Text
                If LookUpEdit1.EditValue = 0 Then
                    .Item("codterceiro") = DBNull.Value
                Else
                    .Item("codterceiro") = LookUpEdit1.EditValue
                End If

            End With
        End If
        ' Marks the local changes as accepted, since the server already holds them.
        frmSinistroHistoricoTerceiro.tbMovimento.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without touching tbMovimento.
        Me.Dispose()
    End Sub
End Class
