' Edits one payable title picked in the grid of frmTitulo_Pagar. On load it copies that row of
' tbTitulo into the editors. On confirm it sends the edited values to a web service and, if the
' server accepts them, writes them back into the same row. Each method finds the row again through
' wn_linhadev on GridView1, so the grid selection must stay the same while this form is open.
' verifica_alteracao compares the editors with that row to decide whether saving or leaving needs
' confirmation.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Public Class frmTitulo_Editar

    Private Sub frmTitulo_Editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The lookup list shares tbLocal with the parent form, so the cod_local value set below
        ' shows its matching description.
        Me.CplocaltituloBindingSource.DataSource = frmTitulo_Pagar.tbLocal

        Dim dr As DataRow = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
        lblFornecedor.Text = dr("fornecedor_descricao")
        lblCentroCusto.Text = dr("ccusto_descricao")
        lblGrupo.Text = dr("grupo_descricao")
        lblSubgrupo.Text = dr("subgrupo_descricao")

        SpinEdit2.Value = dr("nparcela")
        TextEdit1.Text = dr("titulo")
        DateEdit1.EditValue = dr("dtvencimento")
        CalcEdit3.Value = dr("vloriginal")
        CalcEdit1.Value = dr("vldesconto")

        Me.LookUpEdit1.EditValue = dr("cod_local")
        txtDocumento.Text = dr("documento")
        dr = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        Dim dt As Data.DataTable
        Dim vf As Boolean = True

        ' With no change, the form closes without calling the server; answering no to the save
        ' prompt below also closes it and drops the edits.
        If verifica_alteracao() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar título ?", True) = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' The row's codigo is what identifies the title to the server.
        Dim at As Integer = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))("codigo")

        dt = New Data.DataTable

        ' Trimming happens before both the service call and the write-back, so the grid keeps
        ' exactly the text that was sent.
        Me.TextEdit1.Text = Trim(TextEdit1.Text)
        txtDocumento.Text = Trim(txtDocumento.Text)

        Dim dt1 As Date = CDate(data12(Me.DateEdit1.DateTime))

        ' Access type "D" calls webservicelocal; any other type uses the client from
        ' criar_obj_web(0). Both paths send the same arguments in the same order.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dt = webservicelocal.frmCP_TituloEditar(wc_wregcliente, at, Convert.ToInt32(Me.SpinEdit2.Value), Me.TextEdit1.Text, dt1, Me.CalcEdit3.Value, Me.CalcEdit1.Value, Me.LookUpEdit1.EditValue, Me.txtDocumento.Text)
            Catch ex As Exception
                ' Any exception only clears vf; the connection message is shown after the wait
                ' indicator closes.
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = Rotinas.criar_obj_web(0)
                dt = webService.frmCP_TituloEditar(wc_wregcliente, at, Convert.ToInt32(Me.SpinEdit2.Value), Me.TextEdit1.Text, dt1, Me.CalcEdit3.Value, Me.CalcEdit1.Value, Me.LookUpEdit1.EditValue, Me.txtDocumento.Text)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first returned row carries a vf flag and a mensagem; on refusal the form stays
            ' open so the user can correct the values.
            If dt.Rows(0)("vf") = False Then
                erro_comum(dt.Rows(0)("mensagem"))
            Else

                Dim drp As DataRow = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))

                drp("nparcela") = Me.SpinEdit2.Value
                drp("titulo") = Me.TextEdit1.Text
                drp("dtvencimento") = Me.DateEdit1.EditValue
                drp("vloriginal") = Me.CalcEdit3.Value
                drp("vldesconto") = Me.CalcEdit1.Value
                drp("cod_local") = Me.LookUpEdit1.EditValue
                ' The lookup's display text is copied too, so the grid shows the new local without
                ' reloading.
                drp("localtitulo_descricao") = Me.LookUpEdit1.Text
                drp("documento") = Me.txtDocumento.Text

                ' AcceptChanges marks the edited row as unchanged, since the server has already
                ' stored the values.
                frmTitulo_Pagar.tbTitulo.AcceptChanges()
                drp = Nothing

                Me.Dispose()

            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        If verifica_alteracao() = True Then
            If confirma("Sair", "Pode sair sem salvar ?", True) = True Then Me.Dispose()
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first editor that differs from its column and False when all match. For
    ''' example, SpinEdit2 at 3 with nparcela 2 returns True before the other fields are read.
    ''' </summary>
    Public Function verifica_alteracao() As Boolean
        verifica_alteracao = False

        Dim dr As DataRow = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))
        If Me.SpinEdit2.Value <> dr("nparcela") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.TextEdit1.Text <> dr("titulo") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.DateEdit1.EditValue <> dr("dtvencimento") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.CalcEdit3.Value <> dr("vloriginal") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.CalcEdit1.Value <> dr("vldesconto") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.LookUpEdit1.EditValue <> dr("cod_local") Then
            verifica_alteracao = True
            Exit Function
        End If

        If Me.txtDocumento.Text <> dr("documento") Then
            verifica_alteracao = True
            Exit Function
        End If
        dr = Nothing
    End Function

End Class
