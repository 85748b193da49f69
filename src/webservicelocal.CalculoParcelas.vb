' Saves a commission installment configuration for one header record by replacing its item rows
' and per-installment percentage rows inside a single SQL Server transaction. The new rows come
' from the caller's dataset tables com_calculoitem and com_calculoitemdif. Each item is inserted
' first so that its new identity can be attached to the matching difference rows. The outcome
' comes back as a one-row table with a message and a vf success flag, and the method does not
' throw.
Partial Module webservicelocal

    ''' <summary>
    ''' Returns the one-row result table. vf is True only after every delete, insert and the header
    ''' update have committed together; otherwise the message column holds the reason.
    ''' </summary>
    Public Function frmConfiguraComissaoParcelas_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, _
                                                        ByVal ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' Starts with an empty message and vf False, so any early return already reports failure
        ' unless the success path overwrites it.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        Dim cmdDeletaCabec As New SqlClient.SqlCommand
        cmdDeletaCabec.Connection = cn
        cmdDeletaCabec.CommandText = "delete from com_calculoitem where cod_cabec=@pcod_cabec"
        cmdDeletaCabec.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdDeletaCabec.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim cmdDeletaItemDif As New SqlClient.SqlCommand
        cmdDeletaItemDif.Connection = cn
        cmdDeletaItemDif.CommandText = "delete from com_calculoitemdif where cod_cabec=@pcod_cabec"
        cmdDeletaItemDif.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdDeletaItemDif.Parameters("pcod_cabec").Value = wn_codigocabec

        Dim cmdItem As New SqlClient.SqlCommand
        cmdItem.Connection = cn
        ' The batch ends with scope_identity, so ExecuteScalar yields the codigo generated by this
        ' insert's own scope.
        cmdItem.CommandText = "insert into com_calculoitem (cod_cabec,qtdpcliente,qtdpcomissao,pagaadicional,divisaosimples,parcelaliquida," & _
                              "tipofluxo) values (@pcod_cabec,@pqtdpcliente,@pqtdpcomissao,@ppagaadicional,@pdivisaosimples,@pparcelaliquida," & _
                              "@ptipofluxo); select cast(scope_identity() as int)"
        cmdItem.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdItem.Parameters.Add("pqtdpcliente", SqlDbType.Int)
        cmdItem.Parameters.Add("pqtdpcomissao", SqlDbType.Int)
        cmdItem.Parameters.Add("ppagaadicional", SqlDbType.VarChar)
        cmdItem.Parameters.Add("pdivisaosimples", SqlDbType.VarChar)
        cmdItem.Parameters.Add("pparcelaliquida", SqlDbType.Decimal)
        cmdItem.Parameters.Add("ptipofluxo", SqlDbType.VarChar)

        Dim cmdItemDif As New SqlClient.SqlCommand
        cmdItemDif.Connection = cn
        cmdItemDif.CommandText = "insert into com_calculoitemdif (cod_cabec,cod_item,parcela,percentual) values (@pcod_cabec,@pcod_item," & _
                                 "@pparcela,@ppercentual)"
        cmdItemDif.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdItemDif.Parameters.Add("pcod_item", SqlDbType.Int)
        cmdItemDif.Parameters.Add("pparcela", SqlDbType.Int)
        cmdItemDif.Parameters.Add("ppercentual", SqlDbType.Decimal)

        ' Marks the header as configured inside the same transaction, so a header is flagged only
        ' when its items were saved too.
        Dim cmdAtualizaConfiguracao As New SqlClient.SqlCommand
        cmdAtualizaConfiguracao.Connection = cn
        cmdAtualizaConfiguracao.CommandText = "update com_calculocabec set configurado=1 where codigo=@pcodigo"
        cmdAtualizaConfiguracao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdAtualizaConfiguracao.Parameters("pcodigo").Value = wn_codigocabec

        Dim tran As SqlClient.SqlTransaction
        Dim i, ii, wn_codigoitem As Integer
        wn_codigoitem = 0
        ' Opening the connection and starting the transaction are kept apart from the save, so a
        ' failure here returns a connection message without trying to roll back a transaction that
        ' never began.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmdDeletaCabec.Transaction = tran
            cmdDeletaItemDif.Transaction = tran
            cmdItem.Transaction = tran
            cmdItemDif.Transaction = tran
            cmdAtualizaConfiguracao.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Try

            ' Existing rows for the header are removed first, so the dataset's rows replace the
            ' stored configuration rather than being added to it. Difference rows go before item
            ' rows because they hold cod_item values pointing at those items.
            cmdDeletaItemDif.ExecuteNonQuery()
            cmdDeletaCabec.ExecuteNonQuery()

            For i = 0 To ds.Tables("com_calculoitem").Rows.Count - 1

                With ds.Tables("com_calculoitem").Rows(i)
                    cmdItem.Parameters("pcod_cabec").Value = wn_codigocabec
                    cmdItem.Parameters("ptipofluxo").Value = .Item("tipofluxo")
                    ' Only "F" and "E" set the count and value parameters. For "F", the caller's
                    ' counts and flags are stored and parcelaliquida is forced to 0. For "E",
                    ' qtdpcomissao is forced to 1, divisaosimples to "S", and the caller's
                    ' parcelaliquida is kept. For example, an "E" row with qtdpcliente 6 is saved
                    ' as 6 client installments and 1 commission installment.
                    Select Case .Item("tipofluxo")
                        Case "F"
                            cmdItem.Parameters("pqtdpcliente").Value = .Item("qtdpcliente")
                            cmdItem.Parameters("pqtdpcomissao").Value = .Item("qtdpcomissao")
                            cmdItem.Parameters("ppagaadicional").Value = .Item("pagaadicional")
                            cmdItem.Parameters("pdivisaosimples").Value = .Item("divisaosimples")
                            cmdItem.Parameters("pparcelaliquida").Value = 0
                        Case "E"
                            cmdItem.Parameters("pqtdpcliente").Value = .Item("qtdpcliente")
                            cmdItem.Parameters("pqtdpcomissao").Value = 1
                            cmdItem.Parameters("ppagaadicional").Value = .Item("pagaadicional")
                            cmdItem.Parameters("pdivisaosimples").Value = "S"
                            cmdItem.Parameters("pparcelaliquida").Value = .Item("parcelaliquida")
                    End Select
                    ' The insert returns the codigo of the row it just added.
                    wn_codigoitem = cmdItem.ExecuteScalar

                    ' Scans every difference row for each item and stores the ones whose
                    ' controleparcela equals the item's qtdpcliente under the item's new codigo.
                    ' For example, an item with qtdpcliente 3 gets all difference rows with
                    ' controleparcela 3. If two items both have qtdpcliente 3, those rows are
                    ' inserted once for each item.
                    For ii = 0 To ds.Tables("com_calculoitemdif").Rows.Count - 1
                        If .Item("qtdpcliente") = ds.Tables("com_calculoitemdif").Rows(ii).Item("controleparcela") Then
                            cmdItemDif.Parameters("pcod_cabec").Value = wn_codigocabec
                            cmdItemDif.Parameters("pcod_item").Value = wn_codigoitem
                            cmdItemDif.Parameters("pparcela").Value = ds.Tables("com_calculoitemdif").Rows(ii).Item("parcela")
                            cmdItemDif.Parameters("ppercentual").Value = ds.Tables("com_calculoitemdif").Rows(ii).Item("percentual")
                            cmdItemDif.ExecuteNonQuery()
                        End If
                    Next
                End With

            Next

            cmdAtualizaConfiguracao.ExecuteNonQuery()

            ' Until this commit, a failure at any earlier step is undone by the rollback below,
            ' which restores the previous configuration including the deleted rows.
            tran.Commit()

            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' Rolls back everything since BeginTransaction and turns the exception into a user
            ' message through mensagem_erro_comum.
            Try
                tran.Rollback()
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try
        ' Callers learn whether the save happened from vf, not from an exception.
        Return dt

    End Function

End Module
