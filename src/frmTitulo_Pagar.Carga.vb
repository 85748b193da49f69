' Code-behind for a payable-titles form: it restores the grid layout, loads the title-location
' table from the server and sets the default filters. If the load fails, the form is disposed.
' Otherwise the supplier filter starts at option 2, with the picker button disabled and the label
' hidden. The due-date filter starts at option 1, with a range set from primeiro_dia and
' ultimo_dia of today. The radio handlers keep the picker button and date fields in step with the
' selected options.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraNavBar

Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmTitulo_Pagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Name)

        ' carrega_dataset shows its own error before returning False, so the form just disposes
        ' here.
        If Not carrega_dataset() Then
            Dispose()
        Else
            radioFornecedor.EditValue = 2
            GroupControl3.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False

            radioVence.EditValue = 1
            dtVence1.Enabled = True
            dtVence2.Enabled = True
            dtVence1.DateTime = primeiro_dia(Today)
            dtVence2.DateTime = ultimo_dia(Today)

            liberar_bloquear_botoes_ribbon(RibbonControl1)
        End If

        tbTitulo.Rows.Clear()

    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Public Function carrega_dataset() As Boolean

        tbLocal.Rows.Clear()

        Try
            exibir_aguardando()

            ' The access type decides the route: the webservicelocal object, or a SOAP client from
            ' criar_obj_web(0). Both make the same carrega_cadastro_padrao call.
            If wc_tipoacesso = "D" Then
                tbLocal = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
            Else
                Dim objwebLocal As New webSyteLio.ServiceSoapClient
                objwebLocal = criar_obj_web(0)
                tbLocal = objwebLocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
            End If

            fechar_aguardando()

            ' An empty table counts as a failed load, even when no exception was raised.
            If tb_Vazia(tbLocal) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub GroupControl3_CustomButtonClick(ByVal sender As Object, ByVal e As Docking2010.BaseButtonEventArgs) Handles GroupControl3.CustomButtonClick
        ' The shared stFornecedor is reset first, so a confirma flag left over from an earlier
        ' pick is not taken as a new selection.
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma Then
            lblFornecedor.Text = stFornecedor.fantasia
        End If
    End Sub

    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        ' Only option 1 enables the supplier picker and shows the chosen name.
        If radioFornecedor.EditValue = 1 Then
            GroupControl3.CustomHeaderButtons.Item(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl3.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub

    Private Sub radioVence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioVence.SelectedIndexChanged
        ' The date range can be edited only when option 1 is selected.
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

End Class
