' Lets the user adjust the commission figures of one invoice installment and saves the adjustment.
' On load it fills a DataSet, either by a direct call when wc_tipoacesso is "D" or through the
' SOAP client, then copies the first rows of seg_parcelas and com_cabec into the editors. Changing
' the calculation base, the worked percentage or the tax re-runs calcula_comissao, which rewrites
' the predicted commission. On confirm, unchanged values just set stBaixaComissao.confirma and
' close the form. Changed values are rounded into four tables and saved by the same access path,
' and on success the selected row of frmBaixaComisao.tbComissoes is updated before closing.
Imports DevExpress.XtraEditors

Public Class frmBaixaComissaoAjusteFatura
    ''' <summary>
    ''' Filled by carrega_dataset; confirm reads the first row of seg_parcelas, com_cabec and
    ''' com_parcelas and every row of com_rateio.
    ''' </summary>
    Dim dsComissaoAjuste As New DataSet

    ''' <summary>
    ''' Values captured right after load; cmdConfirma compares them with the current editor values
    ''' to decide whether anything must be saved.
    ''' </summary>
    Dim wn_inicio_ParcelaCliente As Single
    Dim wn_inicio_ParcelaCalculo As Single

    Dim wn_inicio_Trabalhada As Single
    Dim wn_inicio_Imposto As Single


    Private Sub frmBaixaComissaoAjusteFatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is disposed before any table row is read, so a failed load never reaches the
        ' Rows(0) lookups below.
        If carrega_dataset() = False Then
            Call Me.Dispose() : Exit Sub
        End If

        calParcelaCliente.EditValue = dsComissaoAjuste.Tables.Item("seg_parcelas").Rows(0).Item("valor")

        calParcelaCalculo.EditValue = dsComissaoAjuste.Tables.Item("com_cabec").Rows(0).Item("parcelacalculo")
        calTrabalhada.EditValue = dsComissaoAjuste.Tables.Item("com_cabec").Rows(0).Item("comissaotrab")
        calImposto.EditValue = dsComissaoAjuste.Tables.Item("com_cabec").Rows(0).Item("impostoretido")
        calComissaoPrevista.EditValue = dsComissaoAjuste.Tables.Item("com_cabec").Rows(0).Item("valorcomissao")

        wn_inicio_ParcelaCliente = calParcelaCliente.EditValue
        wn_inicio_ParcelaCalculo = calParcelaCalculo.EditValue
        wn_inicio_Trabalhada = calTrabalhada.EditValue
        wn_inicio_Imposto = calComissaoPrevista.EditValue
    End Sub

    Function carrega_dataset() As Boolean
        Me.dsComissaoAjuste.Tables.Clear()
        Try
            Call Rotinas.exibir_aguardando()
            ' Any value other than "D" takes the web path, with a client from
            ' Rotinas.criar_obj_web(0); both paths use wc_wregcliente and
            ' stBaixaComissao.codigo_cabec as keys.
            If wc_tipoacesso = "D" Then
                dsComissaoAjuste = dsDadosAjusteComissaoFatura(wc_wregcliente, stBaixaComissao.codigo_cabec)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsComissaoAjuste = ws.dsDadosAjusteComissaoFatura(wc_wregcliente, stBaixaComissao.codigo_cabec)
            End If

            Call Rotinas.fechar_aguardando()

            ' A DataSet with no tables counts as a failure, just like an exception; both close the
            ' wait indicator and return False so Load disposes the form.
            If dsComissaoAjuste.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            End If

            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message) : Return False
        End Try
    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim ln_x As Integer
        Dim wres As Boolean
        Dim wdt As DataTable


        ' When all four comparisons match, nothing is sent to the server, but confirma is still
        ' set so the caller treats the dialog as accepted.
        If wn_inicio_ParcelaCliente = calParcelaCliente.EditValue And
           wn_inicio_ParcelaCalculo = calParcelaCalculo.EditValue And
           wn_inicio_Trabalhada = calTrabalhada.EditValue And
           wn_inicio_Imposto = calComissaoPrevista.EditValue Then

            stBaixaComissao.confirma = True
            Call Me.Dispose()
            Return
        End If


        '///////////////////////////////////////////////////////////////////////////////////////////////////
        '//  306.1.14 - Altera valor para reduzir centavos
        '///////////////////////////////////////////////////////////////////////////////////////////////////
        Dim tbCabec As New DataTable("cabec")
        tbCabec.Columns.Add("codigo", GetType(System.Int32))
        tbCabec.Columns.Add("impostoretido", GetType(System.Single))
        tbCabec.Columns.Add("parcelacalculo", GetType(System.Single))
        tbCabec.Columns.Add("comissaotrab", GetType(System.Single))
        tbCabec.Columns.Add("valorcomissao", GetType(System.Single))

        Dim tbComis As New DataTable("comissao")
        tbComis.Columns.Add("codigo", GetType(System.Int32))
        tbComis.Columns.Add("vlprevisto", GetType(System.Single))

        Dim tbRateio As New DataTable("rateio")
        tbRateio.Columns.Add("codigo", GetType(System.Int32))
        tbRateio.Columns.Add("vlprevisto", GetType(System.Single))

        Dim tbParcela As New DataTable("parcela")
        tbParcela.Columns.Add("codigo", GetType(System.Int32))
        tbParcela.Columns.Add("valor", GetType(System.Single))
        '///////////////////////////////////////////////////////////////////////////////////////////////////


        tbCabec.Rows.Add()
        ' The header row is identified by the codigo loaded from com_cabec; every amount is
        ' rounded to two decimals before it is stored.
        tbCabec.Rows(0)("codigo") = dsComissaoAjuste.Tables.Item("com_cabec").Rows(0).Item("codigo")
        '306.1.14
        tbCabec.Rows(0)("impostoretido") = Math.Round(calImposto.EditValue, 2)
        tbCabec.Rows(0)("parcelacalculo") = Math.Round(calParcelaCalculo.EditValue, 2)
        tbCabec.Rows(0)("comissaotrab") = Math.Round(calTrabalhada.EditValue, 2)
        tbCabec.Rows(0)("valorcomissao") = Math.Round(calComissaoPrevista.EditValue, 2)


        tbComis.Rows.Add()
        ' Only the first com_parcelas row is sent, carrying the predicted commission as its
        ' vlprevisto.
        tbComis.Rows(0)("codigo") = dsComissaoAjuste.Tables.Item("com_parcelas").Rows(0).Item("codigo")
        '306.1.14
        tbComis.Rows(0)("vlprevisto") = Math.Round(calComissaoPrevista.EditValue, 2)

        ' Each rateio row gets its share of the predicted commission, for example 95 with rateio
        ' 40 gives 95 * 40 / 100 = 38.00; rows are added in loop order, so index ln_x matches the
        ' source row.
        For ln_x = 0 To dsComissaoAjuste.Tables.Item("com_rateio").Rows.Count - 1
            With dsComissaoAjuste.Tables.Item("com_rateio").Rows(ln_x)
                tbRateio.Rows.Add()
                tbRateio.Rows(ln_x)("codigo") = .Item("codigo")
                tbRateio.Rows(ln_x)("vlprevisto") = Math.Round((calComissaoPrevista.EditValue * .Item("rateio")) / 100, 2)
            End With
        Next

        '///////////////////////////////////////////////////////////////////////////////////////////////////
        '//  306.1.14 - Altera valor para reduzir centavos
        '///////////////////////////////////////////////////////////////////////////////////////////////////
        tbParcela.Rows.Add()
        ' The client installment row is keyed by the seg_parcelas codigo and takes the rounded
        ' calParcelaCliente value.
        tbParcela.Rows(0)("codigo") = dsComissaoAjuste.Tables.Item("seg_parcelas").Rows(0).Item("codigo")
        tbParcela.Rows(0)("valor") = Math.Round(calParcelaCliente.EditValue, 2)
        '///////////////////////////////////////////////////////////////////////////////////////////////////


        wres = True
        wdt = New DataTable
        ' wres reflects only exceptions from the call; a rejection from the save routine comes
        ' back inside wdt instead.
        If wc_tipoacesso = "D" Then
            Try
                Call Rotinas.exibir_aguardando()
                wdt = frmBaixaComissaoAjusteFatura_Salvar(wc_wregcliente, tbCabec, tbComis, tbRateio, tbParcela)
            Catch ex As Exception
                wres = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Call Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)

                wdt = ws.frmBaixaComissaoAjusteFatura_Salvar(wc_wregcliente, tbCabec, tbComis, tbRateio, tbParcela)
            Catch ex As Exception
                wres = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try

        End If

        If wres = False Then
            ' On a connection failure the form stays open with the user's values, so confirm can
            ' be pressed again.
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.") : Return
        End If

        ' The first row of the returned table reports the result: vf False means the save was
        ' refused and mensagem holds the text shown, and the form stays open.
        If wdt.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(wdt.Rows(0).Item("mensagem")) : Exit Sub
        End If


        '///////////////////////////////////////////////////////////////////////////////////////////////////
        '//  306.1.14 - Altera valor para reduzir centavos
        '///////////////////////////////////////////////////////////////////////////////////////////////////
        With frmBaixaComisao.tbComissoes.Rows(wn_linhadev(frmBaixaComisao.GridView1))
            .Item("vlprevisto") = Math.Round(calComissaoPrevista.EditValue, 2)
            .Item("parcelacalculo") = Math.Round(calParcelaCalculo.EditValue, 2)
            .Item("comissaotrab") = Math.Round(calTrabalhada.EditValue, 2)
            .Item("impostoretido") = Math.Round(calImposto.EditValue, 2)
            .AcceptChanges()
        End With

        ' confirma is set only after a successful save or when nothing changed; cancel closes
        ' without setting it.
        stBaixaComissao.confirma = True
        Call Me.Dispose()
        '///////////////////////////////////////////////////////////////////////////////////////////////////
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Call Me.Dispose()

    End Sub

    ''' <summary>
    ''' The three inputs of the formula share one recalculation, so editing any of them refreshes
    ''' calComissaoPrevista at once.
    ''' </summary>
    Private Sub calParcelaCalculo_EditValueChanged(sender As Object, e As EventArgs) Handles calParcelaCalculo.EditValueChanged
        Call calcula_comissao()
    End Sub
    Private Sub calTrabalhada_EditValueChanged(sender As Object, e As EventArgs) Handles calTrabalhada.EditValueChanged
        Call calcula_comissao()
    End Sub

    Private Sub calImposto_EditValueChanged(sender As Object, e As EventArgs) Handles calImposto.EditValueChanged
        Call calcula_comissao()
    End Sub

    ''' <summary>
    ''' Base times worked percentage, less the tax percentage: base 1000, worked 10 and tax 5 give
    ''' 1000 * 10 / 100 = 100, then 100 * (1 - 0.05) = 95.00; it always returns True.
    ''' </summary>
    Function calcula_comissao() As Boolean
        Dim wn_comissao As Single

        wn_comissao = 0

        '   Contribuicao Comissao
        wn_comissao = (calParcelaCalculo.EditValue * calTrabalhada.EditValue) / 100

        '   Abate Imposto
        wn_comissao = wn_comissao * (1 - (calImposto.EditValue / 100))

        ' Rounded to two decimals so the editor shows the same cents that confirm later sends.
        wn_comissao = Math.Round(wn_comissao, 2)

        '   Grava
        calComissaoPrevista.EditValue = wn_comissao

        Return True
    End Function

End Class
