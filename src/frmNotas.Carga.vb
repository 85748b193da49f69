' Initializes the notes form on load: restores the grid layout, loads the data, sets default
' filters with emission dates spanning the current month, builds the note table and adjusts the
' ribbon buttons. If either loading step fails, the form is disposed.
Imports DevExpress.XtraBars.Docking2010

Partial Class frmNotas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        txtLancamento.Text = ""
        radioFornecedor.EditValue = 2
        GroupControl9.CustomHeaderButtons.Item(0).Properties.Enabled = False
        lblFornecedor.Visible = False

        radioEmissao.EditValue = 1
        dtEmissao1.Enabled = True
        dtEmissao2.Enabled = True
        dtEmissao1.DateTime = Rotinas.primeiro_dia(Today)
        dtEmissao2.DateTime = Rotinas.ultimo_dia(Today)

        radioGrupo.EditValue = 2
        lookGrupo.Enabled = False
        ' Assumes tbGrupo holds at least one row, since Rows(0) throws on an empty table.
        lookGrupo.EditValue = tbGrupo.Rows(0)("codigo")

        txtNota.Text = ""
        If Not criar_tabela_nota() Then
            Dispose()
            Exit Sub
        End If

        Rotinas.liberar_bloquear_botoes_ribbon(Me.RibbonControl1)
    End Sub

    Private Sub GroupControl8_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick
        ' Both emission date pickers are passed together to a shared routine.
        Rotinas.aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub
End Class
