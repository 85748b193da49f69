''' <summary>
''' Adds a follow-up movement to the prospect selected in frmProspeccao's grid and reschedules that
''' prospect. On load it reads the selected row to show the client, insurance description and
''' current schedule, and fills the date and time editors from it. On confirm it sends the text,
''' user, date and time to a web service, using webservicelocal when wc_tipoacesso is "D" and a
''' client from criar_obj_web otherwise. On success it updates the prospect row's schedule and
''' priority and appends the movement to frmProspeccaoMovimento.tbMovimento. The grid row is looked
''' up again on confirm, so the selection must not move while this form is open.
''' </summary>
Public Class frmProspeccaoMovimentoIncluir
    Private Sub frmProspeccaoMovimentoIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim linha As DataRow = frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
        LabelControl1.Text = linha.Item("clientes_nome") & vbCrLf & linha.Item("descricaoseguro")
        LabelControl2.Text = linha.Item("dtprospeccao")
        LabelControl3.Text = linha.Item("hrprospeccao").ToString
        dtProspeccao.DateTime = CDate(linha.Item("dtprospeccao"))
        hrProspeccao.Time = CDate(linha.Item("hrprospeccao").ToString)
        linha = Nothing
        MemoEdit1.Text = ""
        'AJUSTAR OS PARAMETROS DO EDITOR DE TEXTO
        If stProspect.tipoletra = 1 Then
            MemoEdit1.Properties.CharacterCasing = CharacterCasing.Upper
        Else
            MemoEdit1.Properties.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        MemoEdit1.Text = Trim(MemoEdit1.Text)
        If MemoEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do movimento.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Pode incluir o movimento ?", True) = True Then Exit Sub
        Dim linha As DataRow = frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
        Dim wchave As Integer = CInt(linha.Item("chave"))
        linha = Nothing
        Dim w_hora As String = strzeron(hrProspeccao.Time.Hour, 2) & ":" & strzeron(hrProspeccao.Time.Minute, 2)
        Dim wdtprospeccao As Date = data12(dtProspeccao.DateTime)
        Dim retorno As Boolean = True
        Dim wdt As New DataTable
        ' Both branches call frmProspect_Incluir with the same arguments; any exception only
        ' clears retorno, so its detail is lost.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wdt = webservicelocal.frmProspect_Incluir(wc_wregcliente, wchave, MemoEdit1.Text, stUsuario.codigo, wdtprospeccao, w_hora)
            Catch EX As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wcfc As New webSyteLio.ServiceSoapClient
                wcfc = criar_obj_web(enum_web.Pricipal)
                wdt = wcfc.frmProspect_Incluir(wc_wregcliente, wchave, MemoEdit1.Text, stUsuario.codigo, wdtprospeccao, w_hora)
            Catch EX As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first result row's vf flag reports server success; when false, its mensagem is shown
        ' and no local data changes.
        If wdt.Rows(0).Item("vf") = False Then
            erro_comum(CStr(wdt.Rows(0).Item("mensagem")))
            Exit Sub
        End If
        Dim linha1 As DataRow = frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
        linha1.Item("dtprospeccao") = dtProspeccao.DateTime
        linha1.Item("hrprospeccao") = w_hora
        ' Priority compares the new date with today: same day gives 2, past gives 1, future gives
        ' 3; with today the 10th, a date of the 8th gives 1.
        If data12(dtProspeccao.DateTime) = data12(Today) Then
            linha1.Item("prioridade") = 2
        Else
            If data12(dtProspeccao.DateTime) < data12(Today) Then
                linha1.Item("prioridade") = 1
            Else
                linha1.Item("prioridade") = 3
            End If
        End If
        ' AcceptChanges marks these values as unchanged, since the server already holds them.
        linha1.AcceptChanges()
        linha1 = Nothing
        ' The blank row is appended, then taken back as the last row to fill it.
        frmProspeccaoMovimento.tbMovimento.Rows.Add()
        Dim xx = frmProspeccaoMovimento.tbMovimento.Rows(frmProspeccaoMovimento.tbMovimento.Rows.Count - 1)
        xx("codigo") = wdt.Rows(0).Item("codigo")
        xx("chaveproposta") = wchave
        xx("dtmovimento") = Today
        ' The movement is stamped with the current clock time, not the scheduled time.
        xx("hrmovimento") = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        xx("descricao") = MemoEdit1.Text
        xx("cod_usuario") = stUsuario.codigo
        xx = Nothing
        frmProspeccaoMovimento.tbMovimento.AcceptChanges()
        ' Tells the calling form that a movement was saved.
        stChamado.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
