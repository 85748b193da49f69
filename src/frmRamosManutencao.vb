' Adds or edits one ramo record. On load, the fields are either blank (stVar.codigo = 0) or copied
' from the row selected in frmRamos.GridView1. Confirming validates the fields, asks the user, and
' sends them with stVar.codigo to frmRamos_IncluirAlterar, on the local web service object or on a
' client built by criar_obj_web(0). Success sets stVar.confirma so the caller knows something was
' saved.
Imports SyteLio.Rotinas
Imports SyteLio.VariaveisPublicas
Public Class frmRamosManutencao
    Private Sub frmRamosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the caption of the fraIOF frame changes for this region; the value it holds is
        ' still sent as the same argument.
        If stRegiao.codigo = 2 Then
            fraIOF.Text = "% IS"
        End If

        RamostipoBindingSource.DataSource = frmRamos.tbRamosTipo

        ' Zero means a new record. The type defaults to the first row of tbRamosTipo, so that
        ' table must not be empty.
        If stVar.codigo = 0 Then
            LookUpEdit1.Enabled = True
            TextEdit1.Text = ""
            CalcEdit1.Value = 0
            CalcEdit2.Value = 0
            LookUpEdit1.EditValue = frmRamos.tbRamosTipo.Rows(0).Item("codigo")
            CheckEdit1.Checked = True
        Else
            ' The type cannot be changed once a ramo exists.
            LookUpEdit1.Enabled = False

            ' This assumes the index that wn_linhadev returns for the grid is also the row index
            ' in tbRamos.
            With frmRamos.tbRamos.Rows(wn_linhadev(frmRamos.GridView1))
                TextEdit1.Text = .Item("descricao")
                CalcEdit1.Value = .Item("iofpadrao")
                CalcEdit2.Value = .Item("isspadrao")
                LookUpEdit1.EditValue = .Item("codigo_tipo")
                CheckEdit1.Checked = .Item("renovar")
            End With
        End If

    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim vf As Boolean
        Dim tbtab As New DataTable

        If consiste_campos() = False Then Exit Sub

        If confirma("Salvar", "Pode salvar ramo ?", False) = False Then Exit Sub

        ' vf tracks only whether the call itself failed; a rejection by the server comes back in
        ' tbtab instead.
        vf = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbtab = webservicelocal.frmRamos_IncluirAlterar(wc_wregcliente,
                                                    stVar.codigo,
                                                    TextEdit1.Text,
                                                    LookUpEdit1.EditValue,
                                                    CalcEdit1.Value,
                                                    CalcEdit2.Value,
                                                    CheckEdit1.Checked)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)

                tbtab = servico.frmRamos_IncluirAlterar(wc_wregcliente,
                                                    stVar.codigo,
                                                    TextEdit1.Text,
                                                    LookUpEdit1.EditValue,
                                                    CalcEdit1.Value,
                                                    CalcEdit2.Value,
                                                    CheckEdit1.Checked)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a row whose vf column says whether it accepted the data. On
            ' refusal its mensagem is shown and the form stays open.
            If tbtab.Rows(0).Item("vf") = False Then
                erro_comum(tbtab.Rows(0).Item("mensagem"))
            Else
                stVar.confirma = True
                Dispose()
            End If
        End If


    End Sub
    Function consiste_campos() As Boolean

        consiste_campos = False

        ' The trimmed text is written back, so a description of only spaces is rejected and the
        ' saved text has no outer spaces.
        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do ramo.")
            TextEdit1.Focus()
            Exit Function
        End If

        consiste_campos = True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without setting stVar.confirma, so the caller sees no change.
        If confirma("Sair", "Pode sair sem salvar ?", True) Then
            Me.Dispose()
        End If
    End Sub
End Class
