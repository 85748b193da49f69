''' <summary>
''' Edits one commission configuration header, identified by the shared stConfiguraComissao state.
''' On load it shows which seguradora, ramo or produto level is being configured, then fills the
''' inputs: zero defaults for a new record, or values from the row selected in
''' frmConfiguraComissao's grid. Confirming sends the values to a web service, chosen by
''' wc_tipoacesso. Only after the service reports success are the values copied into the
''' com_calculocabec table of frmConfiguraComissao.dsComissao, adding a row for a new record or
''' updating the selected one. The form relies on frmConfiguraComissao and its dataset still being
''' open.
''' </summary>
Public Class frmConfiguraComissaoCabec

    Private Sub frmConfiguraComissaoCabec_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each code is resolved to its description through Rotinas.find_dataset against the lookup
        ' tables of the parent form's dataset. All three are looked up even when tipo displays
        ' fewer.
        Dim stSeguradora As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("seguradoras"), "codigo", "descricao", stConfiguraComissao.seguradora)
        Dim stRamo As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("ramos"), "codigo", "descricao", stConfiguraComissao.ramo)
        Dim stproduto As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("produtos"), "codigo", "descricao", stConfiguraComissao.produto)

        ' tipo decides how much of the path is shown: 1 shows the seguradora only, 2 shows
        ' "seguradora/ramo", and 3 shows all three joined by "/". Any other value leaves both
        ' labels as designed.
        Select Case stConfiguraComissao.tipo
            Case 1
                LabelControl1.Text = "SEGURADORA"
                LabelControl2.Text = stSeguradora
            Case 2
                LabelControl1.Text = "SEGURADORA E RAMO"
                LabelControl2.Text = stSeguradora & "/" & stRamo
            Case 3
                LabelControl1.Text = "PRODUTO"
                LabelControl2.Text = stSeguradora & "/" & stRamo & "/" & stproduto
        End Select

        ' A codigo of 0 marks a new configuration. The inputs get defaults of zero amounts,
        ' discount type "P" and both flags off.
        If stConfiguraComissao.codigo = 0 Then

            calComissao.Value = 0
            calCA.Value = 0
            optDesconto.EditValue = "P"

            chkCAPrimeira.Checked = False
            chkEsgotamentoDif.Checked = False

        Else
            ' The row index comes from Rotinas.wn_linhadev on the parent grid, so the grid
            ' selection must still point at this record. The save path reuses the same index.
            With frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows(Rotinas.wn_linhadev(frmConfiguraComissao.GridView1))

                calComissao.Value = .Item("comissaobase")
                calCA.Value = .Item("custoapolice")
                optDesconto.EditValue = .Item("tipodesconto")

                ' Flags are stored as "S"/"N" strings, and any value other than "S" leaves the box
                ' unchecked.
                chkCAPrimeira.Checked = IIf(.Item("ca_primeira") = "S", True, False)
                chkEsgotamentoDif.Checked = IIf(.Item("esgotamentodif") = "S", True, False)

            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Declining the prompt leaves both the dataset and confirma untouched.
        If Not Rotinas.confirma("Salvar", "Pode salvar configuração ?", True) Then Exit Sub

        Dim st_ca_primeira As String
        Dim st_esgotamentodif As String

        st_ca_primeira = IIf(chkCAPrimeira.Checked, "S", "N")
        st_esgotamentodif = IIf(chkEsgotamentoDif.Checked, "S", "N")

        Dim vf_bd As Boolean = True
        Dim dt As New DataTable

        ' When wc_tipoacesso is "D", the call goes through webservicelocal. Any other value uses a
        ' SOAP client from Rotinas.criar_obj_web(0). Both branches pass identical arguments.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dt = webservicelocal.frmConfiguraComissaoCabec_IU(wc_wregcliente, stConfiguraComissao.codigo, stConfiguraComissao.tipo, stConfiguraComissao.seguradora, stConfiguraComissao.ramo, stConfiguraComissao.produto, calComissao.Value, calCA.Value, optDesconto.EditValue, st_ca_primeira, st_esgotamentodif, "N")
            Catch ex As Exception
                ' Any exception, not only a connection failure, clears vf_bd and is reported as a
                ' server connection problem. Finally closes the waiting indicator in every case.
                vf_bd = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws = New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                dt = ws.frmConfiguraComissaoCabec_IU(wc_wregcliente, stConfiguraComissao.codigo, stConfiguraComissao.tipo, stConfiguraComissao.seguradora, stConfiguraComissao.ramo, stConfiguraComissao.produto, calComissao.Value, calCA.Value, optDesconto.EditValue, st_ca_primeira, st_esgotamentodif, "N")
            Catch ex As Exception
                vf_bd = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not vf_bd Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service replies with a one-row table. If vf is False, its mensagem is shown and
        ' local data stays unchanged.
        If dt.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' For a new record, a blank row is appended and filled through the last index. It takes
        ' the codigo the service assigned, so later edits refer to the saved record. configurado
        ' starts as False.
        If stConfiguraComissao.codigo = 0 Then

            frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows.Add()

            With frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows(frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows.Count - 1)
                .Item("codigo") = dt.Rows(0).Item("codigo")
                .Item("cod_tipo") = stConfiguraComissao.tipo
                .Item("comissaobase") = calComissao.Value
                .Item("custoapolice") = calCA.Value
                .Item("tipodesconto") = optDesconto.EditValue
                .Item("ca_primeira") = st_ca_primeira
                .Item("pliquidadif") = "N"
                .Item("esgotamentodif") = st_esgotamentodif
                .Item("cod_seguradora") = stConfiguraComissao.seguradora
                .Item("cod_ramo") = stConfiguraComissao.ramo
                .Item("cod_produto") = stConfiguraComissao.produto
                .Item("configurado") = False
            End With
        Else

            ' For an existing record, only the editable values change, while the codes and tipo
            ' stay as loaded.
            With frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows(Rotinas.wn_linhadev(frmConfiguraComissao.GridView1))
                .Item("comissaobase") = calComissao.Value
                .Item("custoapolice") = calCA.Value
                .Item("tipodesconto") = optDesconto.EditValue
                .Item("ca_primeira") = st_ca_primeira
                .Item("pliquidadif") = "N"
                .Item("esgotamentodif") = st_esgotamentodif

            End With
        End If


        ' This is set only after a successful save, so the opener can tell a save apart from a
        ' cancel or failure.
        stConfiguraComissao.confirma = True

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling closes the form without setting confirma.
        Me.Dispose()
    End Sub

End Class
