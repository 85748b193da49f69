''' <summary>
''' Deletes a third party of the claim stSinistro.codigo, together with its history notes: the
''' third parties are listed, the chosen one is deleted after a confirmation and leaves the list.
''' </summary>
Public Class frmSinistroExcluirTerceiro

    ''' <summary>
    ''' Third parties of the claim; a deleted row is removed in place, without reloading.
    ''' </summary>
    Dim tbTerceiros As New DataTable

    Private Sub frmSinistroExcluirTerceiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Nothing is treated as a load failure, while zero rows only brings a notice; either way the
    ''' form closes.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Passes the table sinistro_terceiro, the nome column, the cod_processo column and
                ' the claim code.
                tbTerceiros = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "sinistro_terceiro", "nome", "cod_processo", stSinistro.codigo)
            Else
                Dim conweb As New webSyteLio.ServiceSoapClient
                conweb = criar_obj_web(0)
                tbTerceiros = conweb.carrega_cadastro_padrao_int(wc_wregcliente, "sinistro_terceiro", "nome", "cod_processo", stSinistro.codigo)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        If tbTerceiros Is Nothing Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        If tbTerceiros.Rows.Count = 0 Then
            mensagem("Atenção!", "Este sinistro não tem terceiros.")
            Return False
        End If

        SinistroterceiroBindingSource.DataSource = tbTerceiros
        Return True

    End Function

    Private Sub cmdExcluir_Click(sender As Object, e As EventArgs) Handles cmdExcluir.Click

        If Not linha_valida(GridView1) Then Exit Sub

        ' The row is taken before the confirmation, so the name shown and the code deleted belong
        ' to the same row.
        Dim rowTerceiro As DataRow = tbTerceiros.Rows(wn_linhadev(GridView1))

        If Not confirma("Excluir", "Terceiro " & stValido(rowTerceiro("nome")) & " e o seu histórico serão excluídos." & vbNewLine & "Deseja realmente excluir ?", True) Then
            Exit Sub
        End If

        Dim wvf As Boolean = True
        Dim Result As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Result = webservicelocal.frmSinistroTerceiro_Excluir(wc_wregcliente, rowTerceiro("codigo"))
            Else
                Dim conweb As New webSyteLio.ServiceSoapClient
                conweb = criar_obj_web(0)
                Result = conweb.frmSinistroTerceiro_Excluir(wc_wregcliente, rowTerceiro("codigo"))
            End If
        Catch ex As Exception
            wvf = False
        Finally
            fechar_aguardando()
        End Try

        ' A thrown call is reported as a connection failure; otherwise vf in the first row
        ' decides, and the server's mensagem is shown when it is False.
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If Result.Rows(0)("vf") = False Then
            erro_comum(Result.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row from the table and the grid, without a
        ' round trip.
        rowTerceiro.Delete()
        tbTerceiros.AcceptChanges()

    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub

End Class
