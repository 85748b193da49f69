' Loads the sender's name and address from the server's parametros table into five text boxes,
' lets the user edit them and choose how many labels to print, then builds and previews a label
' report. On load, carrega_dataset fills the shared dsImpEnvelope through either a local service
' or a SOAP client, depending on wc_tipoacesso. Confirming opens frmSelecionaEtiqueta and
' continues only if wl_confirma is true afterwards. gerar_etiquetas then uses wn_primeiraetiqueta
' and wn_tipoetiqueta to place and lay out the labels.
Imports DevExpress.XtraReports.UI
Public Class frmEtiquetaRemetente
    Public dsImpEnvelope As New DataSet

    Private Sub frmEtiquetaRemetente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rs As DataRow

        If carrega_dataset() Then
            ' Only the first row of parametros is used as the sender.
            rs = dsImpEnvelope.Tables("parametros").Rows(0)
            t1.Text = Trim(rs.Item("nome"))
            ' The complemento is appended only when it is non-blank, so the address line gets no
            ' trailing space.
            If Trim(rs.Item("complemento")) = "" Then
                t2.Text = Trim(rs.Item("tipologradouro")) + " " + Trim(rs.Item("logradouro")) + " " + Trim(rs.Item("numero"))
            Else
                t2.Text = Trim(rs.Item("tipologradouro")) + " " + Trim(rs.Item("logradouro")) + " " + Trim(rs.Item("numero")) + " " + Trim(rs.Item("complemento"))
            End If
            t3.Text = Trim(rs.Item("bairro"))
            t4.Text = Trim(rs.Item("cidade")) + " - " + Trim(rs.Item("estado"))
            t5.Text = Trim(rs.Item("cep"))
            rs = Nothing
        Else
            t1.Text = ""
            t2.Text = ""
            t3.Text = ""
            t4.Text = ""
            t5.Text = ""
        End If

        ' Default number of labels to print.
        SpinEdit1.Value = 10
    End Sub
    Public Function carrega_dataset() As Boolean
        Dim tabSelect As New dsApoio.TabelasSelectDataTable
        ' Requests the listed address columns of parametros, ordered or keyed by chave.
        Rotinas.inserir_pedido_select(tabSelect, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep", "", 0, "", 0, "chave")
        dsImpEnvelope.Tables.Clear()

        Try
            Rotinas.exibir_aguardando()
            ' "D" goes through the local service. Otherwise the client built on the next line is
            ' replaced by the one criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                dsImpEnvelope = webservicelocal.carrega_lista_tabelas(VariaveisPublicas.wc_wregcliente, tabSelect)
            Else
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient

                ws = Rotinas.criar_obj_web(0)
                dsImpEnvelope = ws.carrega_lista_tabelas(VariaveisPublicas.wc_wregcliente, tabSelect)
            End If
            Rotinas.fechar_aguardando()
            ' A reply with zero tables counts as a failure, so the form falls back to empty
            ' fields.
            If dsImpEnvelope.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True

        Catch ex As Exception
            ' The wait indicator is closed on the error path too, so it is not left open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        t1.Text = Trim(t1.Text)
        t2.Text = Trim(t2.Text)
        t3.Text = Trim(t3.Text)
        t4.Text = Trim(t4.Text)
        t5.Text = Trim(t5.Text)

        ' Printing is refused only when all five fields are blank; any one filled field is enough.
        If t1.Text = "" And t2.Text = "" And t3.Text = "" And t4.Text = "" And t5.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Remetente para imprimir as etiquetas.")
            Exit Sub
        End If
        ' Reset before the dialog so a true value left from an earlier confirmation cannot start
        ' printing.
        wl_confirma = False
        stEnvelope.exibirpainelexclui = False
        frmSelecionaEtiqueta.ShowDialog()
        If Not wl_confirma Then Exit Sub
        gerar_etiquetas()
    End Sub
    Public Function gerar_etiquetas() As Boolean
        Dim ds As New dsComunicacao
        Dim ln As Integer
        Dim rel As rptEtiq01 = New rptEtiq01
        Dim rs As DataRow
        Dim itens As String
        rel.DataSource = ds

        ' Blank rows skip positions already used on the sheet. For example, wn_primeiraetiqueta =
        ' 3 adds two empty rows, so the first printed label lands in the third position.
        For ln = 1 To wn_primeiraetiqueta - 1
            ds.impEnvelope.Rows.Add()
        Next

        ' One filled row is added per requested label, each with the same sender text.
        For ln = 1 To SpinEdit1.Value
            ds.impEnvelope.Rows.Add()
            rs = ds.impEnvelope.Rows(ds.impEnvelope.Rows.Count - 1)
            rs.Item("nome") = t1.Text
            rs.Item("endereco") = t2.Text
            rs.Item("bairro") = t3.Text
            rs.Item("cidade") = t4.Text
            rs.Item("cep") = t5.Text
            rs = Nothing
        Next

        ' Width shared by the table and its five lines. If wn_tipoetiqueta is neither 1 nor 2, it
        ' stays 0 and the margins and columns keep the report's defaults.
        itens = 0

        With rel
            Select Case wn_tipoetiqueta
                ' Two columns 1016 wide; the inner width 926 is 90 less than the panel.
                Case 1
                    .Margins.Bottom = 1
                    .Margins.Left = 42
                    .Margins.Right = 1
                    .Margins.Top = 135

                    .dtlEtiqueta.Height = 254
                    .dtlEtiqueta.MultiColumn.ColumnCount = 2
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 50
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 1016

                    .pnlEtiqueta.Size = New System.Drawing.Size(1016, 254)
                    itens = 926

                ' Three columns 667 wide; the inner width 577 is again 90 less than the panel.
                Case 2
                    .Margins.Bottom = 1
                    .Margins.Left = 55
                    .Margins.Right = 1
                    .Margins.Top = 135

                    .dtlEtiqueta.Height = 254
                    .dtlEtiqueta.MultiColumn.ColumnCount = 3
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 30
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 667

                    .pnlEtiqueta.Size = New System.Drawing.Size(667, 254)
                    itens = 577
            End Select

            .tabEtiqueta.Size = New System.Drawing.Size(itens, 20)
            .linNome.Size = New System.Drawing.Size(itens, 20)
            .linEndereco.Size = New System.Drawing.Size(itens, 20)
            .linBairro.Size = New System.Drawing.Size(itens, 20)
            .linCidade.Size = New System.Drawing.Size(itens, 20)
            .linCEP.Size = New System.Drawing.Size(itens, 20)

            .PrintingSystem.ShowMarginsWarning = False
        End With

        rel.ShowPreview()
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Disposing the form closes it without printing.
        Me.Dispose()
    End Sub
End Class
