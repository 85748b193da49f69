' Shows commission totals grouped by a chosen category for a date range, each row with its
' percentage share of the overall total, and prints that grid with a matching title. The search
' button fills tbComissoes from a web service (a local service object or a SOAP client, depending
' on access type), binds it to the grid, then writes the percentages into its rows. The status
' option switches between expected and received commissions, which changes the period caption and
' the printed title. The date checkboxes enable each bound and decide both the flags sent to the
' service and the title wording.
Imports DevExpress.XtraBars

Public Class frmGraficoComissaoProdutor
    ''' <summary>
    ''' Holds the rows bound to the grid; its rows are cleared before each load and the variable is
    ''' then replaced by the table the service returns.
    ''' </summary>
    Dim tbComissoes As New DataTable


    ''' <summary>
    ''' Sets the defaults: expected commissions, grouping type 1, and both bounds enabled with the
    ''' range set by Rotinas.primeiro_dia and Rotinas.ultimo_dia applied to today.
    ''' </summary>
    Private Sub frmGraficoComissaoProdutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optStatus.EditValue = True
        fraPeriodo.Text = "Previsão para Recebimento"
        rData1.Checked = True
        rData2.Checked = True
        dtInicioData.DateTime = Rotinas.primeiro_dia(Today)
        dtFinalData.DateTime = Rotinas.ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True
        optTipo.EditValue = 1
        GridControl1.Visible = True
    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Rotinas.aciona_data_completa(dtInicioData, dtFinalData)
    End Sub
    ''' <summary>
    ''' The first pass sums totalcomissao over all rows into a Single; the percentages are written
    ''' into the same bound rows, so the grid shows them without rebinding.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        carrega_comissoes()
        Dim i As Integer
        Dim porcentagem As Single = 0
        Dim total As Single = 0
        Dim orow As DataRow
        For i = 0 To tbComissoes.Rows.Count - 1
            orow = tbComissoes.Rows(i)
            total += orow("totalcomissao")
            orow = Nothing
        Next
        For i = 0 To tbComissoes.Rows.Count - 1
            orow = tbComissoes.Rows(i)
            ' The share needs the finished total, hence the second pass. Example: total 200 and a
            ' row of 50 give 25.00. Each share is rounded to 2 places, so the column may not add
            ' up to exactly 100. A total of zero gives every row a share of 0.
            If total = 0 Then
                porcentagem = 0
            Else
                porcentagem = Math.Round((orow("totalcomissao") * 100) / total, 2)
            End If
            orow("porcentagem") = porcentagem
            orow = Nothing
        Next
        ' Groups are collapsed after the refresh, so the grid first shows only its group rows.
        GridView1.CollapseAllGroups()
    End Sub
    ''' <summary>
    ''' Each checkbox becomes a 0/1 flag telling the service whether to use that bound; both dates
    ''' are sent either way. Returns True only when the result is not empty and has been bound.
    ''' </summary>
    Function carrega_comissoes() As Boolean
        Dim codpesquisa As Integer = 0
        Dim regpesquisa As Integer = 0
        Dim Tipo As Integer = optTipo.EditValue
        Dim status As Boolean = optStatus.EditValue
        If rData1.Checked = True Then
            codpesquisa = 1
        End If
        If rData2.Checked = True Then
            regpesquisa = 1
        End If

        ' Once a table has been bound, clearing it here empties that same bound table, so a failed
        ' call leaves the grid empty instead of showing the previous result.
        tbComissoes.Rows.Clear()
        Dim pDataini As Date = Rotinas.data12(dtInicioData.DateTime)
        Dim pDataFin As Date = Rotinas.data12(dtFinalData.DateTime)
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls the local service object; any other type calls a SOAP client
            ' obtained from Rotinas.criar_obj_web(0), with the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbComissoes = webservicelocal.dsGraficosComissaoProdutor(VariaveisPublicas.wc_wregcliente, codpesquisa, regpesquisa, pDataini, pDataFin, status, Tipo)
            Else
                Dim oWebserv As New webSyteLio.ServiceSoapClient
                oWebserv = Rotinas.criar_obj_web(0)
                tbComissoes = oWebserv.dsGraficosComissaoProdutor(VariaveisPublicas.wc_wregcliente, codpesquisa, regpesquisa, pDataini, pDataFin, status, Tipo)
            End If
            Rotinas.fechar_aguardando()
            If Rotinas.tb_Vazia(tbComissoes) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Me.ComissoesGraficoBindingSource.DataSource = tbComissoes
                Return True
            End If
        Catch ex As Exception
            ' The wait indicator is closed on both the success and error paths before any message
            ' is shown.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' True means expected receipts and False means receipts already made, and only the frame
    ''' caption changes here.
    ''' </summary>
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        Dim status = optStatus.EditValue
        Select Case status
            Case True
                fraPeriodo.Text = "Previsão para Recebimento"
            Case False
                fraPeriodo.Text = "Período de Recebimento"

        End Select
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        GridControl1.Visible = True
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, retorna_titulo(), False)
    End Sub
    ''' <summary>
    ''' Status chooses "a Receber" or "Recebidas", and optTipo 1, 2 or 4 chooses the grouping. Any
    ''' other value leaves only the date suffix. Example: True, 2 and both bounds checked give
    ''' "Comissões Gerais a Receber por Seguradora - Período de" plus both dates.
    ''' </summary>
    Function retorna_titulo() As String
        Dim titulo As String = ""
        Dim status = optStatus.EditValue
        Select Case status
            Case True
                Select Case optTipo.EditValue
                    Case 1
                        titulo = "Comissões Gerais a Receber por Ramo"
                    Case 2
                        titulo = "Comissões Gerais a Receber por Seguradora"
                    Case 4
                        titulo = "Comissões Gerais a Receber por Grupo"
                End Select
            Case False
                Select Case optTipo.EditValue
                    Case 1
                        titulo = "Comissões Gerais Recebidas por Ramo"
                    Case 2
                        titulo = "Comissões Gerais Recebidas por Seguradora"
                    Case 4
                        titulo = "Comissões Gerais Recebidas por Grupo"
                End Select
        End Select



        ' The suffix follows which bounds are checked; with neither checked, nothing is added.
        If rData1.Checked = True And rData2.Checked = True Then
            titulo += " - Período de " + Rotinas.format_data(dtInicioData.DateTime) + " até " + Rotinas.format_data(dtFinalData.DateTime)
        Else
            If rData1.Checked = True Then
                titulo += " - Período a partir de " + Rotinas.format_data(dtInicioData.DateTime)
            Else
                If rData2.Checked = True Then
                    titulo += " - Período até " + Rotinas.format_data(dtFinalData.DateTime)
                End If
            End If
        End If
        Return titulo
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Unchecking a bound disables its editor, and the next load sends 0 for that flag while still
    ''' passing the date.
    ''' </summary>
    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub
End Class
