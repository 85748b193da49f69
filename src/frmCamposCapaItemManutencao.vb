''' <summary>
''' Adds an extra field of the proposal cover (stExtrasCadastro.tipo "C") or of the item ("I"): its
''' description, its type (text or date) and the ramos that get it. The ramo of frmCamposCapaItem
''' comes checked; the field is written once per checked ramo. stVar.confirma is set after a save.
''' </summary>
Public Class frmCamposCapaItemManutencao

    ''' <summary>
    ''' Ramos loaded from the server in Load, given a Boolean ok column and bound to the grid;
    ''' cmdConfirma_Click reads the ticks back from this same table.
    ''' </summary>
    Public tbRamosEscolha As New DataTable

    Private Sub frmCamposCapaItemManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any other tipo value leaves the title set in the designer.
        Select Case stExtrasCadastro.tipo
            Case "C"
                Me.Text = "Incluir Campo Extra da Capa da Proposta"
            Case "I"
                Me.Text = "Incluir Campo Extra do Item da Proposta"
        End Select

        AtipodataBindingSource.DataSource = frmCamposCapaItem.tbTipoData
        ' Preselects the first type so a new field starts with a valid one; an empty table leaves
        ' the lookup unset, which consiste_campos then rejects.
        If frmCamposCapaItem.tbTipoData.Rows.Count > 0 Then LookUpEdit1.EditValue = frmCamposCapaItem.tbTipoData.Rows(0).Item("codigo")
        TextEdit1.Text = ""

        Try
            exibir_aguardando()
            ' Direct access ("D") calls webservicelocal; any other value goes through the SOAP
            ' client returned by criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbRamosEscolha = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbRamosEscolha = ws.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            ' On failure the form is disposed inside Load, so it never opens with an empty ramo
            ' list.
            Me.Dispose()
            Exit Sub
        End Try
        fechar_aguardando()

        ' The server table may lack ok, so it is added here; each row is then ticked only when its
        ' codigo equals stExtrasCadastro.codramo, e.g. codramo 3 ticks just the row whose codigo
        ' is 3.
        If Not tbRamosEscolha.Columns.Contains("ok") Then tbRamosEscolha.Columns.Add("ok", GetType(Boolean))
        For Each dr As DataRow In tbRamosEscolha.Rows
            dr("ok") = (dr("codigo") = stExtrasCadastro.codramo)
        Next
        RamosBindingSource.DataSource = tbRamosEscolha

    End Sub

    Function consiste_campos() As Boolean
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do campo.")
            TextEdit1.Focus()
            Return False
        End If
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then
            mensagem("Atenção!", "Informe o tipo do campo.")
            LookUpEdit1.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not consiste_campos() Then Exit Sub

        ' Commits a checkbox still being edited in the grid, so the last click counts when ok is
        ' read below.
        GridView1.PostEditor()
        Dim tbRamos As New DataTable
        ' A DataTable needs a TableName to be serialized for the web-service call, so it is named
        ' here; only the codigo of each ticked ramo is sent.
        tbRamos.TableName = "ramos"
        tbRamos.Columns.Add("codigo", GetType(Integer))
        For Each dr As DataRow In tbRamosEscolha.Rows
            ' An ok that is still DBNull counts as unticked.
            If Not IsDBNull(dr("ok")) AndAlso dr("ok") Then tbRamos.Rows.Add(dr("codigo"))
        Next
        If tbRamos.Rows.Count = 0 Then
            mensagem("Atenção!", "Marque ao menos um ramo.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar campo ?", False) Then
            Exit Sub
        End If

        Dim wl_ok As Boolean = True
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.frmCamposCapaItem_Incluir(wc_wregcliente, stExtrasCadastro.tipo, TextEdit1.Text, LookUpEdit1.EditValue, tbRamos)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmCamposCapaItem_Incluir(wc_wregcliente, stExtrasCadastro.tipo, TextEdit1.Text, LookUpEdit1.EditValue, tbRamos)
            End If
        Catch ex As Exception
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service answers with one row: vf False means it refused, and its mensagem is shown
        ' as given while the form stays open.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        stVar.confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
