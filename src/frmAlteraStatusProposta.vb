''' <summary>
''' Lets the user change the status of one proposal chosen in a grid on the calling form, named by
''' wc_nomeform, and saves that change. Load first fills the status lookup from a service. It then
''' reads the selected row's key, current status and dates, and shapes the layout for that status.
''' Picking another status reshapes the layout in the same way. Confirm validates the input and
''' sends it to the local or SOAP service. On success it writes the same values back into the
''' caller's row and closes.
''' </summary>
Public Class frmAlteraStatusProposta
    ''' <summary>
    ''' Holds the status list shown in LookUpEdit1 through AstatuspropostaBindingSource;
    ''' carrega_dataset replaces it on each load.
    ''' </summary>
    Dim tbStatus As New DataTable
    Dim wn_chaveproposta As Integer
    Dim wn_statusatual As Integer
    ''' <summary>
    ''' Stays True while Load runs so that setting LookUpEdit1.EditValue there does not trigger the
    ''' layout handler; Load applies the layout itself afterwards.
    ''' </summary>
    Dim wl_primeira As Boolean
    Private Sub frmAlteraStatusProposta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        ' If the status list cannot be loaded, the form is disposed before any row is read.
        If carrega_dataset() = False Then
            Dispose()
        Else

            Dim wd_dataminima As Date
            ' Any caller other than these two leaves the fields at their defaults and
            ' wn_statusatual at 0, so no layout case below matches.
            Select Case wc_nomeform

                Case "frmPastas"
                    With frmPastas
                        With .tbArquivoDeSeguros.Rows(wn_linhadev(.GridView2))

                            wd_dataminima = .Item("dtfinalvig")
                            ' The default contact date is one month before the end of cover, for
                            ' example a dtfinalvig of 15 June gives 15 May at 10:00, unless the
                            ' row is already in status 3.
                            wd_dataminima = wd_dataminima.AddMonths(-1)
                            wn_chaveproposta = .Item("chave")

                            wn_statusatual = .Item("cod_status")

                            ' A row already in status 3 keeps its stored prospection date and time
                            ' instead of the default.
                            If wn_statusatual = 3 Then
                                dtInicio.DateTime = .Item("dtprospeccao")
                                hrProspeccao.Time = .Item("hrprospeccao").ToString
                            Else
                                dtInicio.DateTime = wd_dataminima
                                hrProspeccao.Time = "10:00"
                            End If


                            LookUpEdit1.EditValue = .Item("cod_status")
                            RichTextBox1.Text = .Item("motivoinativo")

                        End With
                    End With
                Case "frmPropostasGeral"
                    With frmPropostasGeral
                        ' Works the same as the frmPastas branch but reads GridView1 and takes its
                        ' key from the "chaveproposta" column.
                        With .tbPropostas.Rows(wn_linhadev(.GridView1))

                            wd_dataminima = .Item("dtfinalvig")
                            wd_dataminima = wd_dataminima.AddMonths(-1)
                            wn_chaveproposta = .Item("chaveproposta")

                            wn_statusatual = .Item("cod_status")

                            If wn_statusatual = 3 Then
                                dtInicio.DateTime = .Item("dtprospeccao")
                                hrProspeccao.Time = .Item("hrprospeccao").ToString
                            Else
                                dtInicio.DateTime = wd_dataminima
                                hrProspeccao.Time = "10:00"
                            End If

                            LookUpEdit1.EditValue = .Item("cod_status")
                            RichTextBox1.Text = .Item("motivoinativo")

                        End With
                    End With
            End Select

            ' Mirrors LookUpEdit1_EditValueChanged, so both must change together. For status 3 the
            ' box is emptied, dropping the motivoinativo loaded above, so it starts blank for the
            ' prospection note.
            Select Case wn_statusatual
                Case 1
                    fraContato.Visible = False
                    RichTextBox1.Visible = False
                Case 2
                    fraContato.Visible = False
                    fraMotivo_e_Prospect.Text = "Motivo"
                    RichTextBox1.Visible = True
                Case 3

                    fraContato.Visible = True
                    fraMotivo_e_Prospect.Text = "Movimento Prospecção"
                    RichTextBox1.Text = ""
                    RichTextBox1.Visible = True

            End Select
        End If

        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Reapplies the layout when the user picks a status. Any value other than 1, 2 or 3 leaves the
    ''' current layout as it is.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If wl_primeira = True Then
            Exit Sub
        End If

        Select Case LookUpEdit1.EditValue
            Case 1
                fraContato.Visible = False
                RichTextBox1.Visible = False
            Case 2
                fraContato.Visible = False
                fraMotivo_e_Prospect.Text = "Motivo"
                RichTextBox1.Visible = True
            Case 3

                fraContato.Visible = True
                fraMotivo_e_Prospect.Text = "Movimento Prospecção"
                RichTextBox1.Text = ""
                RichTextBox1.Visible = True

        End Select

    End Sub
    ''' <summary>
    ''' Takes the status list from webservicelocal when wc_tipoacesso is "D", and otherwise from the
    ''' SOAP client returned by criar_obj_web(0). It returns False after showing an error when the
    ''' table is empty or any call throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbStatus.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbStatus = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_statusproposta", "codigo", "")
            Else
                Dim ws = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbStatus = ws.carrega_cadastro_padrao(wc_wregcliente, "a_statusproposta", "codigo", "")

            End If
            fechar_aguardando()

            If tb_Vazia(tbStatus) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding only after the check ensures the lookup never shows an empty list.
            AstatuspropostaBindingSource.DataSource = tbStatus

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False

        End Try

    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wd_fcontato As Date
        Dim wn_pastas As Integer
        Dim wl_esta As Boolean
        Dim wt_tabela As New DataTable
        Dim wc_mstatusprospecao As String
        Dim wc_motivoinativo As String

        wc_motivoinativo = ""
        Select Case LookUpEdit1.EditValue

            ' Status 2 requires a non-blank reason, stored in upper case; an empty one keeps the
            ' form open with focus on the text box.
            Case 2
                RichTextBox1.Text = UCase(RichTextBox1.Text)
                wc_motivoinativo = Trim(RichTextBox1.Text)
                If wc_motivoinativo = "" Then
                    mensagem("Atenção!", "Informe o Motivo para Inativar o Seguro.")
                    RichTextBox1.Focus()
                    Exit Sub
                End If
            Case 3
                ' Status 3 sends the prospection note through the same parameter as the reason,
                ' uppercased only when stProspect.tipoletra is 1. Status 1 sends an empty string.
                If stProspect.tipoletra = 1 Then
                    RichTextBox1.Text = UCase(RichTextBox1.Text)
                End If
                wc_motivoinativo = Trim(RichTextBox1.Text)

        End Select


        ' Passes the chosen hour and minute each through strzeron with width 2 and joins them with
        ' a colon.
        wc_mstatusprospecao = strzeron(hrProspeccao.Time.Hour, 2) & ":" & strzeron(hrProspeccao.Time.Minute, 2)
        ' Only an exception in either service branch clears this flag. A rejection by the server
        ' itself is reported through the "vf" column instead.
        wl_esta = True
        wd_fcontato = data12(dtInicio.DateTime)

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_tabela = webservicelocal.frmAlteraStatusProposta_Confirma(wc_wregcliente, wn_chaveproposta, LookUpEdit1.EditValue, wd_fcontato, wc_motivoinativo, stUsuario.codigo, wc_mstatusprospecao)
            Catch ex As Exception
                wl_esta = False

            Finally
                fechar_aguardando()

            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws = New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wt_tabela = ws.frmAlteraStatusProposta_Confirma(wc_wregcliente, wn_chaveproposta, LookUpEdit1.EditValue, wd_fcontato, wc_motivoinativo, stUsuario.codigo, wc_mstatusprospecao)
            Catch ex As Exception
                wl_esta = False
            Finally
                fechar_aguardando()
            End Try
        End If


        If wl_esta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else


            ' The first returned row carries the "vf" success flag and the "mensagem" text. On
            ' False the form stays open so the user can retry.
            If wt_tabela.Rows(0)("vf") = False Then
                erro_comum(wt_tabela.Rows(0)("mensagem"))
                Exit Sub
            End If


            ' Copies the saved values into the caller's row so its grid shows them without a
            ' reload. With status 3, dtprospeccao and hrprospeccao get the chosen values; any
            ' other status sets them to DBNull. motivoinativo is kept only for status 2.
            ' AcceptChanges then leaves the row marked unchanged.
            wn_pastas = 0
            Select Case wc_nomeform
                Case "frmPastas"
                    With frmPastas
                        wn_pastas = wn_linhadev(.GridView2)
                        .tbArquivoDeSeguros.Rows(wn_pastas)("cod_status") = LookUpEdit1.EditValue
                        .tbArquivoDeSeguros.Rows(wn_pastas)("dtprospeccao") = IIf(LookUpEdit1.EditValue = 3, dtInicio.DateTime, DBNull.Value)
                        .tbArquivoDeSeguros.Rows(wn_pastas)("hrprospeccao") = IIf(LookUpEdit1.EditValue = 3, wc_mstatusprospecao, DBNull.Value)
                        .tbArquivoDeSeguros.Rows(wn_pastas)("motivoinativo") = IIf(LookUpEdit1.EditValue = 2, wc_motivoinativo, "")
                        .tbArquivoDeSeguros.Rows(wn_pastas)("cod_statusprospect") = IIf(LookUpEdit1.EditValue = 3, 1, 0)
                        .tbArquivoDeSeguros.Rows(wn_pastas).AcceptChanges()
                    End With

                ' Unlike the frmPastas branch, this one does not write cod_statusprospect.
                Case "frmPropostasGeral"

                    With frmPropostasGeral
                        wn_pastas = wn_linhadev(.GridView1)
                        .tbPropostas.Rows(wn_pastas)("cod_status") = LookUpEdit1.EditValue
                        .tbPropostas.Rows(wn_pastas)("dtprospeccao") = IIf(LookUpEdit1.EditValue = 3, dtInicio.DateTime, DBNull.Value)
                        .tbPropostas.Rows(wn_pastas)("hrprospeccao") = IIf(LookUpEdit1.EditValue = 3, wc_mstatusprospecao, DBNull.Value)
                        .tbPropostas.Rows(wn_pastas)("motivoinativo") = IIf(LookUpEdit1.EditValue = 2, wc_motivoinativo, "")

                        .tbPropostas.Rows(wn_pastas).AcceptChanges()
                    End With

            End Select

            ' The form closes only after the server accepts the change and the caller's row is
            ' updated.
            Dispose()
            Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' Closes without calling the service or touching the caller's row.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

End Class
