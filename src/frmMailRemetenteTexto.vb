' Lets the user choose a mail text and a set of fields, loading both lists from a web service and
' writing the choices into the shared stMail structure. On load, carrega_dataset fills tbMailTexto
' and tbMailCampos, and the form disposes itself if that fails. Otherwise it sets default control
' values and pre-ticks key fields through marcar_nome. Confirming copies the chosen text row into
' stMail and appends every ticked field to another form's campos_selecionados table, chosen by
' stMail.cod_localseleciona and stMail.exibirassinatura. It then sets stMail.confirma, which
' cancelling clears.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMailRemetenteTexto
#Region "Variaveis"
    Dim tbMailTexto As New DataTable
    Dim tbMailCampos As New DataTable
#End Region
    Private Sub frmMailRemetenteTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, the form is disposed before any control is set, and stMail.confirma is
        ' left as it was.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        fraCarta.Visible = stMail.exibirassinatura

        ' An EditValue of 0 means no text is chosen, and cmdConfirma rejects anything below 1, so
        ' the user must pick a text.
        LookUpEdit1.EditValue = 0
        radioRemetente.EditValue = 1
        radioCabecalho.EditValue = stMail.exibircabecalho
        RadioGroup1.EditValue = True
        dtDataCarta.DateTime = Today

        marcar_nome()

    End Sub
    Public Function carrega_dataset() As Boolean

        tbMailTexto.Rows.Clear()
        tbMailCampos.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other type uses the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbMailTexto = webservicelocal.dsCarregaTextoSeleciona(wc_wregcliente, stMail.cod_localseleciona, stMail.exibirassinatura)
                tbMailCampos = webservicelocal.dsCarregaCamposSeleciona(wc_wregcliente, stMail.cod_localseleciona)
            Else
                Dim wbGeral As New webSyteLio.ServiceSoapClient
                'Abre o WebService
                wbGeral = criar_obj_web(0)

                tbMailTexto = wbGeral.dsCarregaTextoSeleciona(wc_wregcliente, stMail.cod_localseleciona, stMail.exibirassinatura)
                tbMailCampos = wbGeral.dsCarregaCamposSeleciona(wc_wregcliente, stMail.cod_localseleciona)

            End If

            fechar_aguardando()

            ' An empty result in either table counts as failure, so the binding sources keep their
            ' previous data.
            If tb_Vazia(tbMailTexto) Or tb_Vazia(tbMailCampos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MailtextoselecionaBindingSource.DataSource = tbMailTexto
            MailcamposBindingSource.DataSource = tbMailCampos

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, so an exception in either service call
            ' does not leave it showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Public Function marcar_nome() As Boolean
        Dim contador As Integer


        For contador = 0 To tbMailCampos.Rows.Count - 1
            With tbMailCampos.Rows(contador)
                ' Rows whose code is 201, 301, 401 or 501 get ok = True, so these fields start out
                ' ticked.
                If .Item("codigo") = 201 Or  'cliente_codigo
                   .Item("codigo") = 301 Or  'ccproposta_codigo
                   .Item("codigo") = 401 Or  'item_codigo
                   .Item("codigo") = 501 Then  'parcela_numero
                    .Item("ok") = True

                End If

            End With
        Next

        ' Committing makes the preset ticks part of the original row values rather than pending
        ' edits.
        tbMailCampos.AcceptChanges()


        Return True
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If LookUpEdit1.EditValue < 1 Then
            mensagem("Atenção!", "Selecione o Texto")
            Exit Sub
        End If


        ' The row is found by its position in the lookup list, not by EditValue, so the list order
        ' must match the row order of tbMailTexto.
        With tbMailTexto.Rows(LookUpEdit1.ItemIndex)
            stMail.cod_tipo = .Item("cod_tipo")
            stMail.cod_texto = .Item("codigo")
            stMail.textotitulo = .Item("titulo")
            ' Without a signature, the text is blanked and the alignment is forced to "E".
            If stMail.exibirassinatura Then
                stMail.texto = .Item("texto")
                stMail.alinhamento = .Item("alinhamento")
            Else
                stMail.texto = ""
                stMail.alinhamento = "E"
            End If
        End With

        If stMail.exibirassinatura Then
            ' Case 1 adds no fields. This branch reads exibirassinatura before the assignment
            ' further down overwrites it from RadioGroup1, so the target form follows the value
            ' the form opened with.
            Select Case stMail.cod_localseleciona
                Case 1  'cliente_nome
                Case 2  'cliente 2
                    tabela_campos_selecionados(frmImpCliente.DsMail.campos_selecionados)
                Case 3  'ccproposta
                    tabela_campos_selecionados(frmImpCapaProposta.DsMail.campos_selecionados)
                Case 4  'item
                    tabela_campos_selecionados(frmImpItemAuto.DsMail.campos_selecionados)
                Case 5  'parcela
                    tabela_campos_selecionados(frmImpParcela.DsMail.campos_selecionados)

            End Select

        Else
            Select Case stMail.cod_localseleciona
                Case 1  'cliente_nome
                Case 2  'cliente 2
                    tabela_campos_selecionados(frmMailCliente.DsMail.campos_selecionados)

                Case 3  'ccproposta.item
                    tabela_campos_selecionados(frmMailCapaProposta.DsMail.campos_selecionados)

                Case 4  'item
                    tabela_campos_selecionados(frmMailItemAuto.DsMail.campos_selecionados)

                Case 5  'parcela
                    tabela_campos_selecionados(frmMailParcela.DsMail.campos_selecionados)

            End Select
        End If

        stMail.tiporemetente = radioRemetente.EditValue
        stMail.exibirassinatura = RadioGroup1.EditValue
        stMail.exibircabecalho = radioCabecalho.EditValue
        stMail.datacarta = data12(dtDataCarta.DateTime)

        stMail.confirma = True

        Me.Dispose()
        Exit Sub


    End Sub
    ''' <summary>
    ''' Appends one row (codigo and descricao) per ticked field to tbTabelaPai after any rows it
    ''' already holds, then commits them; it always returns True.
    ''' </summary>
    Public Function tabela_campos_selecionados(ByVal tbTabelaPai As DataTable) As Boolean
        Dim contador As Integer

        For contador = 0 To tbMailCampos.Rows.Count - 1
            If tbMailCampos.Rows(contador).Item("ok") = True Then

                tbTabelaPai.Rows.Add()
                With tbTabelaPai.Rows(tbTabelaPai.Rows.Count - 1)
                    .Item("codigo") = tbMailCampos.Rows(contador).Item("codigo")
                    .Item("descricao") = tbMailCampos.Rows(contador).Item("descricao")
                End With

            End If

        Next

        tbTabelaPai.AcceptChanges()

        Return True

    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Clearing confirma marks the dialog as abandoned, and stMail keeps its earlier values.
        stMail.confirma = False
        Me.Dispose()

    End Sub

End Class
