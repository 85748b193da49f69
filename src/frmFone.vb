''' <summary>
''' Dialog that edits one phone entry held in the shared row stFoneLinha. On load it fetches the
''' phone types and binds them to the type combo, then fills the fields either blank, for an
''' inclusion, or from that row. Confirm writes the fields back into the row and sets
''' stFone.confirma.
''' </summary>
Public Class frmFone
    Dim tbAfone As New DataTable

    Private Sub frmFone_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, the form disposes itself before any field is filled.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        fraTipo.Visible = stFone.mostrartipo 'O frame maior fica invisível se for sub-frame

        If stFone.operacao = "I" Then ' Inclusão de novo registro
            ' Defaults to the first loaded type, and carrega_dataset has already rejected an empty
            ' table.
            cmbTipoFone.EditValue = tbAfone.Rows(0).Item("codigo")
            txtNumero.Text = ""
            txtObs.Text = ""
        Else ' alteração
            cmbTipoFone.EditValue = stFoneLinha.Item("codtipofone")
            txtNumero.Text = stFoneLinha.Item("fone")
            txtObs.Text = stFoneLinha.Item("obs")
        End If

    End Sub

    Public Function carrega_dataset()

        tbAfone.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" uses the local service, and any other value uses the web client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbAfone = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_fone", "descricao", "")
            Else
                Dim Servicoweb As New webSyteLio.ServiceSoapClient
                Servicoweb = criar_obj_web(0)
                tbAfone = Servicoweb.carrega_cadastro_padrao(wc_wregcliente, "a_fone", "descricao", "")
            End If

            fechar_aguardando()

            ' An empty result or an exception returns False, which makes the load handler close
            ' the form.
            If tb_Vazia(tbAfone) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AfoneBindingSource.DataSource = tbAfone

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o Número.")
            txtNumero.Focus()
            Exit Sub
        End If

        stFoneLinha.BeginEdit()
        stFoneLinha.Item("codtipofone") = cmbTipoFone.EditValue
        stFoneLinha.Item("fone") = txtNumero.EditValue
        stFoneLinha.Item("obs") = txtObs.Text
        stFoneLinha.EndEdit()

        stFone.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without setting stFone.confirma or touching the row.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
