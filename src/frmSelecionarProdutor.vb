''' <summary>
''' Lets the user pick an active producer from a grid and adds that producer to the
''' commission-sharing table of the financial form named in stFinanceiro.nomeform. On load it copies
''' the producers table, drops inactive rows and reads the worked-commission value of that form. The
''' select link and a double-click both call selecionar_produtor with the caller's rateio table and
''' commission amount. The form disposes itself only when a producer was actually added.
''' </summary>
Public Class frmSelecionarProdutor
    Dim tbProdutorLocal As New DataTable
    Dim wn_calcomissaotrabalhada As Single

    Private Sub frmSelecionarProdutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Working on a copy keeps the deletions below out of the shared producers table in
        ' frmFinanceiroSeguro's dataset.
        tbProdutorLocal = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Copy
        ' Looping from the end keeps the indices of rows not yet visited valid if a delete removes
        ' a row outright.
        For i As Integer = tbProdutorLocal.Rows.Count - 1 To 0 Step -1
            With tbProdutorLocal.Rows(i)
                If .Item("cod_status") = 0 Then
                    .Delete()
                End If
            End With
        Next
        ' Committing removes the deleted rows physically, so row positions here line up with the
        ' grid and no deleted row is later read by index.
        tbProdutorLocal.AcceptChanges()
        ProdutoresBindingSource.DataSource = tbProdutorLocal
        ' The commission column is shown, and may be toggled, only when stUsuario.vercomissao
        ' allows it.
        GridView1.Columns("comissao").Visible = stUsuario.vercomissao
        GridView1.Columns("comissao").OptionsColumn.AllowShowHide = stUsuario.vercomissao

        ' A value of 0, as set for the Extra and Grade forms, turns off the percentage rescaling
        ' in selecionar_produtor.
        Select Case stFinanceiro.nomeform
            Case "frmFinanceiroSeguroPL"
                wn_calcomissaotrabalhada = frmFinanceiroSeguroPL.calTrabalhada.Value
            Case "frmFinanceiroSeguroExtra"
                wn_calcomissaotrabalhada = 0
            Case "frmFinanceiroSeguroFatura"
                wn_calcomissaotrabalhada = frmFinanceiroSeguroFatura.calTrabalhada.Value
            Case "frmFinanceiroSeguroGrade"
                wn_calcomissaotrabalhada = 0
        End Select

    End Sub


    ''' <summary>
    ''' The Grade form passes 0 as the commission amount, so every vlprevisto it gets is 0.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Select Case stFinanceiro.nomeform
            Case "frmFinanceiroSeguroPL"
                If selecionar_produtor(frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroPL.wn_valcomissao) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroExtra"
                If selecionar_produtor(frmFinanceiroSeguroExtra.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroExtra.calComissao.Value) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroFatura"
                If selecionar_produtor(frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroFatura.wn_valcomissao) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroGrade"
                If selecionar_produtor(frmFinanceiroSeguroGrade.DsFinanceiroSeguro.com_rateio, 0) Then
                    Dispose()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Double-clicking a row does the same as the select link.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Select Case stFinanceiro.nomeform
            Case "frmFinanceiroSeguroPL"
                If selecionar_produtor(frmFinanceiroSeguroPL.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroPL.wn_valcomissao) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroExtra"
                If selecionar_produtor(frmFinanceiroSeguroExtra.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroExtra.calComissao.Value) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroFatura"
                If selecionar_produtor(frmFinanceiroSeguroFatura.DsFinanceiroSeguro.com_rateio, frmFinanceiroSeguroFatura.wn_valcomissao) Then
                    Dispose()
                End If
            Case "frmFinanceiroSeguroGrade"
                If selecionar_produtor(frmFinanceiroSeguroGrade.DsFinanceiroSeguro.com_rateio, 0) Then
                    Dispose()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Returns False with nothing changed when no valid row is selected or the producer is already
    ''' in tbRateio. Otherwise it appends the producer, takes the new share from the first row and
    ''' returns True.
    ''' </summary>
    Function selecionar_produtor(tbRateio As DataTable, wn_valorcomissao As Single) As Boolean
        If Not linha_valida(GridView1) Then
            Return False
        End If

        Dim i As Integer

        For i = 0 To tbRateio.Rows.Count - 1
            With tbRateio.Rows(i)
                If .Item("cod_produtor") = tbProdutorLocal.Rows(wn_linhadev(GridView1)).Item("codprod") Then
                    mensagem("Atenção!", "Este produtor já foi incluído no rateio.")
                    Return False
                End If
            End With
        Next

        Dim wn_codprod As Integer = tbProdutorLocal.Rows(wn_linhadev(GridView1)).Item("codprod")
        Dim wn_percentual As Single = tbProdutorLocal.Rows(wn_linhadev(GridView1)).Item("comissao")
        Dim wn_rateiopl As Boolean = tbProdutorLocal.Rows(wn_linhadev(GridView1)).Item("rateiopl")
        ' For rateiopl producers the stored percentage is scaled against the worked commission.
        ' For example, comissao 5 with calTrabalhada 20 gives 100*5/20 = 25.00.
        If wn_rateiopl Then
            If wn_calcomissaotrabalhada > 0 Then
                wn_percentual = 100 * wn_percentual / wn_calcomissaotrabalhada 'FILA-748 (Data: 27/02/2023) (Motivo: Para ajustes a fórmula do % de comissão trabalhada)
                wn_percentual = Math.Round(wn_percentual, 2)
            End If
        End If

        Select Case tbRateio.Rows.Count
            Case 0
                ' The first producer gets 100 percent and the whole commission amount, whatever
                ' its own percentage is.
                tbRateio.Rows.Add()
                With tbRateio.Rows(0)
                    .Item("cod_produtor") = wn_codprod
                    .Item("rateio") = 100
                    .Item("vlprevisto") = wn_valorcomissao
                End With
            ' With commission 1000 and percentage 25, row 0 drops from 100 to 75 with vlprevisto
            ' 750, and the new row gets 25 and 250.
            Case 1
                With tbRateio.Rows(0)
                    .Item("rateio") = .Item("rateio") - wn_percentual
                    .Item("vlprevisto") = Math.Round((wn_valorcomissao * .Item("rateio")) / 100, 2)
                End With
                tbRateio.Rows.Add()
                With tbRateio.Rows(1)
                    .Item("cod_produtor") = wn_codprod
                    .Item("rateio") = wn_percentual
                    .Item("vlprevisto") = Math.Round((wn_valorcomissao * wn_percentual) / 100, 2)
                End With
            ' Only row 0 gives up the new share. Any other rows keep their percentage and value.
            Case Else
                With tbRateio.Rows(0)
                    .Item("rateio") = .Item("rateio") - wn_percentual
                    .Item("vlprevisto") = Math.Round((wn_valorcomissao * .Item("rateio")) / 100, 2)
                End With
                tbRateio.Rows.Add()
                With tbRateio.Rows(tbRateio.Rows.Count - 1)
                    .Item("cod_produtor") = wn_codprod
                    .Item("rateio") = wn_percentual
                    .Item("vlprevisto") = Math.Round((wn_valorcomissao * wn_percentual) / 100, 2)
                End With
        End Select

        ' Commits the added and edited rows, so the table holds no pending row states afterwards.
        tbRateio.AcceptChanges()
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without touching any rateio table.
        Dispose()
    End Sub
End Class
