''' <summary>
''' Adds or edits one record of type descriptions, each with a chosen "ramo" code and a true/false
''' "cancela" flag, using tables and the grid owned by frmTipoEndosso. On load, stVar.codigo set to
''' 0 means a new record with default lookups; any other value fills the fields from the grid's
''' selected row and locks fraTopo. Confirm validates the description, asks the user, and sends the
''' data to the IncluirAlterar service. On success it mirrors the change into
''' frmTipoEndosso.tbTipoEndosso, sets stVar.confirma and disposes the form.
''' </summary>
Public Class frmTipoEndossoManutencao

    Private Sub frmTipoEndossoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RamosBindingSource.DataSource = frmTipoEndosso.tbRamos
        AtruefalseBindingSource.DataSource = frmTipoEndosso.tbTrueFalse

        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            ' The defaults come from the first row of each lookup table, so both tables must hold
            ' at least one row or this throws.
            LookUpEdit1.EditValue = frmTipoEndosso.tbRamos.Rows(0)("codigo")
            LookUpEdit2.EditValue = frmTipoEndosso.tbTrueFalse.Rows(0)("codigo")
            fraTopo.Enabled = True
        Else
            Dim ldr As DataRow

            ldr = frmTipoEndosso.tbTipoEndosso.Rows(wn_linhadev(frmTipoEndosso.GridView1))
            TextEdit1.Text = ldr("descricao")
            LookUpEdit1.EditValue = ldr("cod_ramo")
            LookUpEdit2.EditValue = ldr("cancela")
            ldr = Nothing

            ' Locking fraTopo in edit mode matches the save path, which writes back only the
            ' description for existing rows.
            fraTopo.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Pode salvar Tipo de Endosso/Cancelamento ?", False) = False Then Exit Sub

        Dim vflg_comp As Boolean = True
        Dim dr As DataTable
        dr = New DataTable

        ' Access type "D" calls the local service object; any other value builds a web client
        ' through criar_obj_web(0) and makes the same call.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                dr = webservicelocal.frmTipoEndosso_IncluirAlterar(wc_wregcliente,
                                                       stVar.codigo,
                                                       LookUpEdit1.EditValue,
                                                       LookUpEdit2.EditValue,
                                                       TextEdit1.Text)
            Catch ex As Exception
                ' Any exception, whatever its cause, is reduced to this flag and reported below as
                ' a server connection failure.
                vflg_comp = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim WSFLEX As New webSyteLio.ServiceSoapClient
                WSFLEX = criar_obj_web(0)
                dr = WSFLEX.frmTipoEndosso_IncluirAlterar(wc_wregcliente,
                                                       stVar.codigo,
                                                       LookUpEdit1.EditValue,
                                                       LookUpEdit2.EditValue,
                                                       TextEdit1.Text)
            Catch ex As Exception
                vflg_comp = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If vflg_comp = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
        End If

        ' The service's answer is read from its first row: "vf" false means the server refused,
        ' and "mensagem" holds the reason. A reply with no rows would throw here.
        If dr.Rows(0)("vf") = False Then
            erro_comum(dr.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' A new record is appended with the "codigo" the server returned. For an existing record
        ' only the description changes, in the row the grid has selected.
        If stVar.codigo = 0 Then
            frmTipoEndosso.tbTipoEndosso.Rows.Add()

            With frmTipoEndosso.tbTipoEndosso.Rows(frmTipoEndosso.tbTipoEndosso.Rows.Count - 1)
                .Item("codigo") = dr.Rows(0)("codigo")
                .Item("cod_ramo") = LookUpEdit1.EditValue
                .Item("cancela") = LookUpEdit2.EditValue
                .Item("descricao") = TextEdit1.Text
            End With

        Else

            With frmTipoEndosso.tbTipoEndosso.Rows(wn_linhadev(frmTipoEndosso.GridView1))
                .Item("descricao") = TextEdit1.Text
            End With

        End If

        ' Accepting changes leaves the local copy with no pending edits, since the server already
        ' holds them.
        frmTipoEndosso.tbTipoEndosso.AcceptChanges()

        ' stVar.confirma is set true only here, after a successful save. Cancel disposes without
        ' touching it.
        stVar.confirma = True
        Me.Dispose()

    End Sub
    Public Function consiste_campos() As Boolean
        ' Trimming in place means input made only of spaces counts as empty, and the saved text
        ' carries no outer spaces.
        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do Tipo de Endosso/Cancelamento.")
            TextEdit1.Focus() : Return False
        End If

        Return True

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
