''' <summary>
''' Adds or edits one nature record (description plus type) for frmSinistroNatureza, saves it
''' through a web service, then mirrors the result into that form's tbNatureza table. stVar.codigo
''' picks the mode: zero means a new record, otherwise the row selected in
''' frmSinistroNatureza.GridView1 is loaded and updated. Saving validates, asks for confirmation,
''' calls the service, and sets stVar.confirma before closing.
''' </summary>
Public Class frmSinistroNaturezaManutencao

    Private Sub frmSinistroNaturezaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RamostipoBindingSource.DataSource = frmSinistroNatureza.tbRamosTipo

        ' A new record defaults the type to the first row of tbRamosTipo, so that table needs at
        ' least one row. When editing, fraTipoRamo is locked, and on save only descricao is copied
        ' back to the grid row.
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            LookUpEdit1.EditValue = frmSinistroNatureza.tbRamosTipo.Rows(0)("codigo")
            fraTopo.Enabled = True
        Else
            With frmSinistroNatureza.tbNatureza.Rows(wn_linhadev(frmSinistroNatureza.GridView1))
                TextEdit1.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("codigo_tipo")
            End With
            fraTipoRamo.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        If Not consiste_campos() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar Natureza do Sinistro ?", False) Then
            Exit Sub
        End If

        ' wv_erro stays True unless a call throws, so False here means the server could not be
        ' reached.
        Dim wv_erro As Boolean = True
        Dim tb As New DataTable

        ' "D" uses webservicelocal; any other value builds a SOAP client through criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmSinistroNatureza_IncluirAlterar(wc_wregcliente, stVar.codigo, CInt(LookUpEdit1.EditValue), TextEdit1.Text)
            Catch ex As Exception
                wv_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmSinistroNatureza_IncluirAlterar(wc_wregcliente, stVar.codigo, CInt(LookUpEdit1.EditValue), TextEdit1.Text)
            Catch ex As Exception
                wv_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wv_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first reply row carries the vf flag and mensagem; for new records its codigo becomes
        ' the key of the added row.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        Else

            If stVar.codigo = 0 Then
                frmSinistroNatureza.tbNatureza.Rows.Add()
                With frmSinistroNatureza.tbNatureza.Rows(frmSinistroNatureza.tbNatureza.Rows.Count - 1)
                    .Item("codigo") = tb.Rows(0)("codigo")
                    .Item("codigo_tipo") = LookUpEdit1.EditValue
                    .Item("descricao") = TextEdit1.Text
                End With
            Else
                With frmSinistroNatureza.tbNatureza.Rows(wn_linhadev(frmSinistroNatureza.GridView1))
                    .Item("descricao") = TextEdit1.Text
                End With
            End If

            ' Marks the edited rows as unchanged in tbNatureza.
            frmSinistroNatureza.tbNatureza.AcceptChanges()

            stVar.confirma = True
            Me.Dispose()
        End If

    End Sub

    Public Function consiste_campos() As Boolean

        ' Trimming in place rejects whitespace-only input and saves the trimmed text.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da Natureza do Sinistro.")
            TextEdit1.Focus()
            Return False
        End If

        Return True

    End Function


    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without setting stVar.confirma.
        Me.Dispose()
    End Sub

End Class
