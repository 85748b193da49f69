''' <summary>
''' Lets the user pick a relation type from a lookup filled from the server and hands the choice
''' back through the shared stRelacionamentoEscolher structure. On load it fills the list and closes
''' itself if loading fails; insert mode ("I") preselects the first row, any other mode the stored
''' code. Confirm stores code, text and a true flag; cancel only clears the flag.
''' </summary>
Public Class frmRelacionamentosEscolher
    Dim tbTiporelacao As New DataTable
    Private Sub frmRelacionamentosEscolher_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        If stRelacionamentoEscolher.operacao = "I" Then
            ' Loading already returned False for a table tb_Vazia reports empty, so row zero is
            ' expected here.
            LookUpEdit1.EditValue = tbTiporelacao.Rows.Item(0).Item("codigo")
        Else
            LookUpEdit1.EditValue = stRelacionamentoEscolher.codigo
        End If
    End Sub
    Function carrega_dataset() As Boolean
        Dim webc As SyteLio.webSyteLio.ServiceSoapClient
        tbTiporelacao.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" reads the table through the local service; any other value goes
            ' through the web client.
            If wc_tipoacesso = "D" Then
                tbTiporelacao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
            Else
                webc = New SyteLio.webSyteLio.ServiceSoapClient()
                webc = criar_obj_web(0)
                tbTiporelacao = webc.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbTiporelacao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            AtiporelacaoBindingSource.DataSource = tbTiporelacao
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stRelacionamentoEscolher.confirma = False
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stRelacionamentoEscolher.confirma = True
        ' The code comes from the selected value, while the description is the lookup's displayed
        ' text.
        stRelacionamentoEscolher.codigo = LookUpEdit1.EditValue
        stRelacionamentoEscolher.descricao = LookUpEdit1.Text
        Me.Dispose()
    End Sub
End Class
