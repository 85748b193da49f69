' Edits one insurer tax record in a dialog. Depending on wc_operacao, the fields start with
' defaults or are filled from the row selected in frmImpostos' grid. On confirm, the values are
' validated and sent to frmImpostos_Salvar, either through webservicelocal or through a client
' from criar_obj_web depending on wc_tipoacesso, and the returned table decides the outcome. Only
' after the service accepts are the same values written into frmImpostos.tbImpostos, so the local
' grid never shows a record the server rejected. Load and confirm both read the row index
' wn_linhadev returns for frmImpostos.GridView1, so they rely on that selection staying the same
' while the dialog is open.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmImpostosManutencao

    Private Sub frmImpostosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The insurer combo lists the rows already loaded in frmImpostos.tbSeguradora, so its
        ' codigo values match what cod_seguradora stores.
        SeguradorasBindingSource.DataSource = frmImpostos.tbSeguradora

        If wc_operacao = "I" Then
            dtData.DateTime = Today
            ' Defaults to the first insurer's codigo, which requires tbSeguradora to hold at least
            ' one row or Rows(0) throws.
            cmbSeguradora.EditValue = frmImpostos.tbSeguradora.Rows(0)("codigo")
            calBruto.Value = 0
            calIR.Value = 0
            calISS.Value = 0
            calINSS.Value = 0
            calDebito.Value = 0
            calCredito.Value = 0
        Else
            ' Any operation other than "I" loads the selected record, so its current values show
            ' as the starting point.
            With frmImpostos.tbImpostos.Rows(wn_linhadev(frmImpostos.GridView1))
                dtData.DateTime = .Item("data")
                cmbSeguradora.EditValue = .Item("cod_seguradora")
                calBruto.Value = .Item("bruto")
                calIR.Value = .Item("ir")
                calISS.Value = .Item("iss")
                calINSS.Value = .Item("inss")
                calDebito.Value = .Item("debito")
                calCredito.Value = .Item("credito")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then Exit Sub

        Dim sucesso As Boolean = True
        Dim tbRet As New DataTable
        ' Stays 0 for an insert; for "A" it carries the existing key so the service updates that
        ' record.
        Dim codigo As Integer = 0

        If wc_operacao = "A" Then
            codigo = frmImpostos.tbImpostos.Rows(wn_linhadev(frmImpostos.GridView1))("codigo")
        End If
        ' The converted date is kept in vdata because it is both sent to the service and written
        ' to the local row, keeping the two identical.
        Dim vdata As Date = data12(dtData.DateTime)

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbRet = webservicelocal.frmImpostos_Salvar(
                                    wc_wregcliente,
                                    codigo,
                                    vdata,
                                    cmbSeguradora.EditValue,
                                    calBruto.Value,
                                    calIR.Value,
                                    calISS.Value,
                                    calINSS.Value,
                                    calDebito.Value,
                                    calCredito.Value)

            Catch ex As Exception
                ' Any exception only clears the flag, leaving tbRet as an empty table that must
                ' not be read.
                sucesso = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWS As New webSyteLio.ServiceSoapClient
                objWS = criar_obj_web(0)

                tbRet = objWS.frmImpostos_Salvar(
                                    wc_wregcliente,
                                    codigo,
                                    vdata,
                                    cmbSeguradora.EditValue,
                                    calBruto.Value,
                                    calIR.Value,
                                    calISS.Value,
                                    calINSS.Value,
                                    calDebito.Value,
                                    calCredito.Value)

            Catch ex As Exception
                sucesso = False
            Finally
                fechar_aguardando()
            End Try
        End If


        ' This check must come before reading tbRet.Rows(0), which would fail on the empty table
        ' left by a caught exception.
        If Not sucesso Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports its own result in row 0: when vf is False its mensagem text is shown
        ' and tbImpostos is left unchanged.
        If tbRet.Rows(0)("vf") = False Then
            erro_comum(tbRet.Rows(0)("mensagem"))
            Exit Sub
        End If

        'ok, deu certo
        Dim lin As Integer
        If wc_operacao = "I" Then
            frmImpostos.tbImpostos.Rows.Add()
            lin = frmImpostos.tbImpostos.Rows.Count - 1
            ' An inserted row takes the key generated by the service, so a later "A" edit of it
            ' sends the right codigo.
            frmImpostos.tbImpostos.Rows(lin).Item("codigo") = tbRet.Rows(0)("codigo")
        Else
            lin = wn_linhadev(frmImpostos.GridView1)
        End If

        With frmImpostos.tbImpostos.Rows(lin)
            .Item("data") = vdata
            .Item("cod_seguradora") = cmbSeguradora.EditValue
            .Item("bruto") = calBruto.Value
            .Item("ir") = calIR.Value
            .Item("iss") = calISS.Value
            .Item("inss") = calINSS.Value
            .Item("debito") = calDebito.Value
            .Item("credito") = calCredito.Value
        End With
        ' Marks the edited row as unchanged, so tbImpostos does not report already saved values as
        ' pending edits.
        frmImpostos.tbImpostos.AcceptChanges()

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks the fields in screen order and stops at the first negative value, focusing it; zero
    ''' passes for every field.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If calBruto.Value < 0 Then
            mensagem("Atenção!", "Valor da Comissão Bruta inválido.")
            calBruto.Focus()
            Return False
        End If

        If calIR.Value < 0 Then
            mensagem("Atenção!", "Valor do IR inválido.")
            calIR.Focus()
            Return False
        End If

        If calISS.Value < 0 Then
            mensagem("Atenção!", "Valor do ISS inválido.")
            calISS.Focus()
            Return False
        End If

        If calINSS.Value < 0 Then
            mensagem("Atenção!", "Valor do INSS inválido.")
            calINSS.Focus()
            Return False
        End If

        If calDebito.Value < 0 Then
            mensagem("Atenção!", "Valor do Débito inválido.")
            calDebito.Focus()
            Return False
        End If

        If calCredito.Value < 0 Then
            mensagem("Atenção!", "Valor do Crédito inválido.")
            calCredito.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing here leaves tbImpostos and the server untouched.
        Me.Dispose()
    End Sub

End Class
