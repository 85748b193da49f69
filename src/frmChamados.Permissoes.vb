' Sets up the form's filters on load and then loads its data. Defaults are set for the two
' radio/lookup pairs and the date range, and the include button is hidden when
' stChamado.sovisualizar is set. If carrega_dataset(True) fails, the form is disposed. Otherwise
' the user filter is enabled for user type 1, and for anyone else it depends on a per-user flag
' read from tbUsuarios.
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports SyteLio.VariaveisPublicas

Partial Public Class frmChamados
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmChamados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wl_quebra = True

        carregar_layout_grid(GridView1, Me.Name)

        RadioGroup1.EditValue = 1
        LookUpEdit1.EditValue = 1
        LookUpEdit1.Enabled = True

        RadioGroup2.EditValue = 1
        LookUpEdit2.Enabled = True

        ' The default window runs from 10 days before today to 5 days after it.
        dtInicio.DateTime = Today.AddDays(-10)
        dtFinal.DateTime = Today.AddDays(5)

        radioData.EditValue = 1 'data
        dtInicio.Enabled = True
        dtFinal.Enabled = True

        If stChamado.sovisualizar Then
            ribIncluir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ribIncluir.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If
        ' On failure the form is disposed and Load returns, so the permission and ribbon steps
        ' below never run.
        If carrega_dataset(True) = False Then
            Me.Dispose()

            Return
        End If

        If stUsuario.cod_tipo = 1 Then
            RadioGroup2.Enabled = True
            LookUpEdit2.Enabled = True
        Else
            Dim bloqueio As Boolean = False


            ' Either a nonzero client code or a nonzero supplier code selects the
            ' "verchamandoscliente" flag; otherwise "veroutroschamandos" is checked.
            If stChamado.cod_cliente <> 0 Or stChamado.cod_fornecedor <> 0 Then
                bloqueio = liberar_bloquear_usuario("verchamandoscliente")
            Else
                bloqueio = liberar_bloquear_usuario("veroutroschamandos")

            End If
            RadioGroup2.Enabled = bloqueio
            LookUpEdit2.Enabled = bloqueio

        End If
        ' Even when the filter is locked, it still starts on the current user.
        LookUpEdit2.EditValue = stUsuario.codigo
        liberar_bloquear_botoes_ribbon(RibbonControl1)
        quebrar_linhas()
    End Sub

    Private Sub GroupControl2_CustomButtonClick(ByVal Sender As System.Object, ByVal e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)
    End Sub

    ''' <summary>
    ''' Scans tbUsuarios for the current user's row and returns its Boolean in column wc_var,
    ''' stopping at the first match; it returns False if no row matches.
    ''' </summary>
    Public Function liberar_bloquear_usuario(ByVal wc_var As String) As Boolean
        liberar_bloquear_usuario = False
        Dim X As Integer
        For X = 0 To tbUsuarios.Rows.Count - 1
            With tbUsuarios.Rows(X)
                If .Item("codigo") = stUsuario.codigo Then
                    If .Item(wc_var) = True Then
                        liberar_bloquear_usuario = True
                    End If
                    Exit For
                End If
            End With
        Next
    End Function

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' Reloads with False, and the result of the load is ignored.
        carrega_dataset(False)
    End Sub
End Class
