''' <summary>
''' Creates a new RPS record for the current provider, or edits the row selected in
''' frmNFE_RPS.GridView1, depending on whether stNFE.operacao is "I" or "A". On load it fills the
''' month list, binds the customer and service lookups to tables in frmNFE_RPS.dsRPS, and fills the
''' fields with defaults or with the selected row. Confirming validates the fields and sends them to
''' the web service. Only when the server reports success are the values written back into dsRPS,
''' after which the form closes.
''' </summary>
Public Class frmNFE_RPSManutencao
    Private Sub frmNFE_RPSManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carrega_meses()
        LabelControl1.Text = Trim(stNFE.nome_prestador)
        NfetomadoresBindingSource.DataSource = frmNFE_RPS.dsRPS.Tables("nfe_tomadores")
        NfecodigoservicoBindingSource.DataSource = frmNFE_RPS.dsRPS.Tables("nfe_codigoservico")
        If stNFE.operacao = "I" Then
            ' The proposed number is the provider's last receipt plus one, so an ultimo_recibo of
            ' 41 gives 42.
            spRPS.Value = stNFE.ultimo_recibo + 1
            txtSerie.Text = stNFE.serie
            dtEmissao.DateTime = Today()
            calValor.Value = 0
            LookUpEdit1.EditValue = Today().Month
            spAno.Value = Today().Year
            ' Both lookups default to the first row of their table, which must therefore contain
            ' at least one row.
            LookUpEdit2.EditValue = frmNFE_RPS.dsRPS.Tables("nfe_tomadores").Rows(0).Item("chave")
            LookUpEdit3.EditValue = frmNFE_RPS.dsRPS.Tables("nfe_codigoservico").Rows(0).Item("codigo")
        Else
            ' cmdConfirma_Click uses the same wn_linhadev mapping again to find the row it will
            ' overwrite.
            With frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows(wn_linhadev(frmNFE_RPS.GridView1))
                spRPS.Value = .Item("nrps")
                txtSerie.Text = .Item("serie")
                dtEmissao.DateTime = .Item("dtemissao")
                calValor.Value = .Item("valor")
                LookUpEdit1.EditValue = .Item("mesref")
                spAno.Value = .Item("anoref")
                LookUpEdit2.EditValue = .Item("cod_tomador")
                LookUpEdit3.EditValue = .Item("cod_servico")
            End With
        End If
    End Sub
    ''' <summary>
    ''' Rows are appended without clearing the table first, so each call adds twelve more entries to
    ''' DsNFE.meses.
    ''' </summary>
    Function carrega_meses() As Boolean
        inclui_mes(1, "JANEIRO")
        inclui_mes(2, "FEVEREIRO")
        inclui_mes(3, "MARÇO")
        inclui_mes(4, "ABRIL")
        inclui_mes(5, "MAIO")
        inclui_mes(6, "JUNHO")
        inclui_mes(7, "JULHO")
        inclui_mes(8, "AGOSTO")
        inclui_mes(9, "SETEMBRO")
        inclui_mes(10, "OUTUBRO")
        inclui_mes(11, "NOVEMBRO")
        inclui_mes(12, "DEZEMBRO")
        ' Marks the fixed month rows as unchanged, so they never appear as pending edits.
        DsNFE.meses.AcceptChanges()
        carrega_meses = True
    End Function
    Function inclui_mes(wn_codigo As Integer, wc_mes As String) As Boolean
        DsNFE.meses.Rows.Add()
        ' Rows.Add appends at the end, so the last index is the blank row that was just added.
        With DsNFE.meses.Rows(DsNFE.meses.Rows.Count - 1)
            .Item("codigo") = wn_codigo
            .Item("descricao") = wc_mes
        End With
        inclui_mes = True
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then
            Exit Sub
        End If
        Dim vf As Boolean = True
        Dim dt As New DataTable
        Dim nRec As Integer = 0
        If stNFE.operacao = "A" Then
            ' Only an edit sends the existing key. An insert sends 0, and the server supplies the
            ' new key.
            nRec = frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows(wn_linhadev(frmNFE_RPS.GridView1)).Item("chave")
        End If
        Dim wData As Date = data12(dtEmissao.DateTime)
        Dim nPos As Integer
        ' Both branches make the same call with the same arguments. A value of "D" uses
        ' webservicelocal, and any other value builds a client through criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = webservicelocal.frmNFE_RPS_Salvar(wc_wregcliente, nRec, spRPS.Value, txtSerie.Text, wData, LookUpEdit1.EditValue,
                                                spAno.Value, calValor.Value, stNFE.cod_prestador, LookUpEdit2.EditValue, LookUpEdit3.EditValue)
            Catch ex As Exception
                ' Any exception, not only a connection failure, ends up as the generic server
                ' message below.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                dt = svc.frmNFE_RPS_Salvar(wc_wregcliente, nRec, spRPS.Value, txtSerie.Text, wData, LookUpEdit1.EditValue,
                                                spAno.Value, calValor.Value, stNFE.cod_prestador, LookUpEdit2.EditValue, LookUpEdit3.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a single row: "vf" is the success flag and "mensagem" is the
        ' error text. On failure the form stays open so the user can correct the data.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        If stNFE.operacao = "I" Then
            ' Only on insert is the provider's last number advanced. The key of the new local row
            ' comes from the server's "codigo".
            atualiza_numero_local()
            frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows.Add()
            nPos = frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows.Count - 1
            frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows(nPos).Item("chave") = dt.Rows(0).Item("codigo")
        Else
            nPos = wn_linhadev(frmNFE_RPS.GridView1)
        End If
        With frmNFE_RPS.dsRPS.Tables("nfe_rps").Rows(nPos)
            .Item("nrps") = spRPS.Value
            .Item("serie") = txtSerie.Text
            .Item("dtemissao") = wData
            .Item("mesref") = LookUpEdit1.EditValue
            .Item("anoref") = spAno.Value
            .Item("valor") = calValor.Value
            .Item("cod_prestador") = stNFE.cod_prestador
            .Item("cod_tomador") = LookUpEdit2.EditValue
            .Item("cod_servico") = LookUpEdit3.EditValue
        End With
        ' The server already holds these values, so the local rows are marked as unchanged.
        frmNFE_RPS.dsRPS.AcceptChanges()
        Me.Dispose()
    End Sub
    Function atualiza_numero_local() As Boolean
        Dim n As Integer
        ' This is a linear search by provider key. If no row matches, nothing changes, but
        ' AcceptChanges still runs.
        For n = 0 To frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows.Count - 1
            With frmNFE_RPS.dsRPS.Tables("nfe_prestadores").Rows(n)
                If .Item("chave") = stNFE.cod_prestador Then
                    ' The number stored is the one in the field, so a number the user changed by
                    ' hand becomes the new last receipt.
                    .Item("ultimo_recibo") = spRPS.Value
                    Exit For
                End If
            End With
        Next
        frmNFE_RPS.dsRPS.Tables("nfe_prestadores").AcceptChanges()
        atualiza_numero_local = True
    End Function
    ''' <summary>
    ''' Trims the series in place. Zero and negative values are rejected separately with different
    ''' messages, and the offending field gets focus.
    ''' </summary>
    Function consiste_campos() As Boolean
        txtSerie.Text = Trim(txtSerie.Text)
        If txtSerie.Text = "" Then
            mensagem("Atenção!", "Informe a Série para o RPS.")
            txtSerie.Focus()
            Return False
        End If
        If calValor.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o RPS.")
            calValor.Focus()
            Return False
        End If
        If calValor.Value < 0 Then
            mensagem("Atenção!", "Valor do RPS inválido.")
            calValor.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without touching dsRPS.
        Me.Dispose()
    End Sub

End Class
