''' <summary>
''' Test form that fills GridControl1 from a shared tbDatas table, calling routines directly when
''' wc_tipoacesso is "D" and through the SOAP client otherwise. SimpleButton1 loads column "data1"
''' of "testedata" through carrega_cadastro_padrao. SimpleButton2 and SimpleButton3 query
''' testedata_periodo between two fixed dates parsed from strings under the current culture, and
''' SimpleButton3 first passes both dates through data12. Each loader clears tbDatas before
''' replacing it, so the grid's current table is emptied even when loading fails. An empty result or
''' an exception is reported through erro_comum and returns False.
''' </summary>
Public Class testedata
    Dim tbDatas As New DataTable

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carrega_dataset()
    End Sub

    Function carrega_dataset()
        tbDatas.Rows.Clear()

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDatas = carrega_cadastro_padrao(wc_wregcliente, "testedata", "data1", "")
            Else
                Dim wws = New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                tbDatas = wws.carrega_cadastro_padrao(wc_wregcliente, "testedata", "data1", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbDatas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GridControl1.DataSource = tbDatas
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        carrega_dataset_10_a_12(False)
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        carrega_dataset_10_a_12(True)
    End Sub
    Function carrega_dataset_10_a_12(wl_hora As Boolean) As Boolean
        Dim data1 As Date = "10/11/2018"
        Dim data2 As Date = "12/11/2018"
        If wl_hora Then
            data1 = data12(data1)
            data2 = data12(data2)
        End If
        tbDatas.Rows.Clear()

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDatas = testedata_periodo(wc_wregcliente, data1, data2)
            Else
                Dim wws = New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                tbDatas = wws.testedata_periodo(wc_wregcliente, data1, data2)
            End If
            fechar_aguardando()
            If tb_Vazia(tbDatas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GridControl1.DataSource = tbDatas
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
End Class
