''' <summary>
''' Edits one insurer record. On load it fetches a full dataset for the current code, either from a
''' local service object or through a SOAP client, and fills the description, notes and 24-hour
''' phone fields. It then binds editable copies of the address, phone, internet and contact tables
''' to the grids. Add, edit and delete buttons work on those copies by passing rows and flags
''' through shared module-level variables before opening modal dialogs. On confirm it validates,
''' detects changes against load-time values and the untouched originals, and sends one DataSet to
''' the save service. The form closes itself with Dispose.
''' </summary>
Public Class frmSeguradorasManutencao
    ''' <summary>
    ''' Working copies shown in the grids; the server originals in dsSeguradoraWeb stay unchanged so
    ''' the two can be compared on confirm.
    ''' </summary>
    Dim tbEndereco As New DataTable
    Dim tbFone As New DataTable
    Dim tbInternet As New DataTable
    ''' <summary>
    ''' Public, unlike the other working copies, so it can be reached from outside this form.
    ''' </summary>
    Public tbContatos As New DataTable
    Public dsSeguradoraWeb As New DataSet
    ''' <summary>
    ''' Header values captured at the end of Load and compared in cmdConfirma_Click to decide
    ''' whether the insurer itself changed.
    ''' </summary>
    Dim wc_seguradorainicio As String
    Dim wc_obsinicio As String
    Dim wc_24horasinicio As String

    Private Sub frmSeguradorasManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the region code is 2, the state column of the address grid gets another caption and
        ' a width of 75.
        If stRegiao.codigo = 2 Then
            GridView4.Columns("estado").Caption = "Província"
            GridView4.Columns("estado").Width = 75
        End If

        ' carrega_dataset has already shown its error, so a failed load just disposes the form
        ' before any field or grid is filled.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        ' A code of 0 starts with blank fields. Any other code reads the row currently selected in
        ' the list form's grid, so that grid must still point at this record. Only fone24horas is
        ' checked for DBNull.
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            RichTextBox1.Text = ""
            txt24horas.Text = ""
        Else
            With frmSeguradoras.tbSeguradoras.Rows(Rotinas.wn_linhadev(frmSeguradoras.GridView1))
                TextEdit1.Text = Trim(.Item("descricao"))
                RichTextBox1.Text = Trim(.Item("obs"))
                If IsDBNull(.Item("fone24horas")) Then
                    txt24horas.Text = ""
                Else
                    txt24horas.Text = Trim(.Item("fone24horas"))
                End If
            End With
        End If

        ' já carrega a variável com valor inicial para depois comparar se foi alterado
        wc_seguradorainicio = TextEdit1.Text
        wc_obsinicio = RichTextBox1.Text
        wc_24horasinicio = txt24horas.Text

        ' preenche tabelas no pacote
        tbEndereco = dsSeguradoraWeb.Tables("seguradoras_enderecos").Copy
        ' Copy duplicates structure and rows, keeping the downloaded tables as the baseline for
        ' verifica_alteracao_tb.
        tbFone = dsSeguradoraWeb.Tables("seguradoras_fones").Copy
        tbInternet = dsSeguradoraWeb.Tables("seguradoras_internet").Copy
        tbContatos = dsSeguradoraWeb.Tables("seguradoras_contatos").Copy

        ClientesenderecosBindingSource.DataSource = tbEndereco
        ClientesfonesBindingSource.DataSource = tbFone
        ClientesinternetBindingSource.DataSource = tbInternet
        SeguradorascontatosBindingSource.DataSource = tbContatos

        cmdConfirma.Visible = stVar.botao_salvar
    End Sub

    Public Function carrega_dataset() As Boolean
        ' Cleared first so a failed call cannot leave tables from an earlier load in place.
        dsSeguradoraWeb.Tables.Clear()
        Try
            exibir_aguardando()
            ' pega todas as tabelas
            If wc_tipoacesso = "D" Then
                dsSeguradoraWeb = webservicelocal.dsSeguradora_fichacompleta(wc_wregcliente, stVar.codigo)
            Else
                Dim wge As New webSyteLio.ServiceSoapClient
                wge = criar_obj_web(0)
                dsSeguradoraWeb = wge.dsSeguradora_fichacompleta(wc_wregcliente, stVar.codigo)
            End If
            fechar_aguardando()
            ' A reply with no tables counts as a load failure, and Load then disposes the form.
            If dsSeguradoraWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ' The a_ tables are bound straight from the downloaded set, not copied like the four
            ' edited tables.
            AenderecoBindingSource.DataSource = dsSeguradoraWeb.Tables("a_endereco")
            AfoneBindingSource.DataSource = dsSeguradoraWeb.Tables("a_fone")
            AinternetBindingSource.DataSource = dsSeguradoraWeb.Tables("a_internet")

            carrega_dataset = True
        Catch ex As Exception
            ' Any exception, including one from the service call, is reported and returns False.
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then Exit Sub

        Dim tbAlteradoSeguradora As Boolean = False
        Dim tbAlteradoEndereco As Boolean = False
        Dim tbAlteradoFone As Boolean = False
        Dim tbAlteradoInternet As Boolean = False
        Dim tbAlteradoContatos As Boolean = False

        ' se alterou qualquer informacao do devexpress e precisa salvar
        If wc_seguradorainicio <> TextEdit1.Text Or wc_obsinicio <> RichTextBox1.Text Or wc_24horasinicio <> txt24horas.Text Then tbAlteradoSeguradora = True

        ' Each working copy is compared with its original downloaded table.
        tbAlteradoEndereco = verifica_alteracao_tb(tbEndereco, dsSeguradoraWeb.Tables("seguradoras_enderecos"))
        tbAlteradoFone = verifica_alteracao_tb(tbFone, dsSeguradoraWeb.Tables("seguradoras_fones"))
        tbAlteradoInternet = verifica_alteracao_tb(tbInternet, dsSeguradoraWeb.Tables("seguradoras_internet"))
        tbAlteradoContatos = verifica_alteracao_tb(tbContatos, dsSeguradoraWeb.Tables("seguradoras_contatos"))

        ' With nothing changed, the form closes without asking or calling the service, and
        ' stVar.confirma stays as it was.
        If tbAlteradoSeguradora = False And tbAlteradoEndereco = False And tbAlteradoFone = False And tbAlteradoInternet = False And tbAlteradoContatos = False Then
            Dispose()
            Exit Sub
        End If

        ' Unchanged tables stay as empty placeholders, so the dataset always holds four tables. A
        ' changed table replaces its placeholder and keeps its source table name, and the boolean
        ' flags tell the service which tables to read.
        Dim tbalterado_ende As New DataTable("EEndereco")
        Dim tbalterado_fone As New DataTable("EFone")
        Dim tbalterado_net As New DataTable("EInternet")
        Dim tbaltcontatos As New DataTable("EContatos")

        If tbAlteradoEndereco Then tbalterado_ende = tbEndereco.Copy
        If tbAlteradoFone Then tbalterado_fone = tbFone.Copy
        If tbAlteradoInternet Then tbalterado_net = tbInternet.Copy
        If tbAlteradoContatos Then tbaltcontatos = tbContatos.Copy

        Dim dsalterado As New DataSet
        dsalterado.Tables.Add(tbalterado_ende)
        dsalterado.Tables.Add(tbalterado_fone)
        dsalterado.Tables.Add(tbalterado_net)
        dsalterado.Tables.Add(tbaltcontatos)

        ' Declining here leaves the form open with all edits intact.
        If Not confirma("Salvar", "Pode salvar seguradora ?", False) Then Exit Sub

        ' retorno becomes False only when the service call throws. A reply carrying an error is
        ' handled separately below.
        Dim retorno As Boolean = True
        Dim tberro As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tberro = webservicelocal.frmSeguradoras_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, RichTextBox1.Text, txt24horas.Text, tbAlteradoEndereco, tbAlteradoFone, tbAlteradoInternet, tbAlteradoContatos, dsalterado)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wgls As New webSyteLio.ServiceSoapClient
                wgls = Rotinas.criar_obj_web(0)
                tberro = wgls.frmSeguradoras_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, RichTextBox1.Text, txt24horas.Text, tbAlteradoEndereco, tbAlteradoFone, tbAlteradoInternet, tbAlteradoContatos, dsalterado)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a success flag (vf) and a message. On False the message is
        ' shown and the form stays open for correction.
        If tberro.Rows(0).Item("vf") = False Then
            erro_comum(tberro.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' stVar.confirma tells the caller that a save succeeded before the form disposes itself.
        stVar.confirma = True
        Me.Dispose()
    End Sub

    Function consiste_campos() As Boolean
        ' Trims in place, so the saved and compared values are the trimmed ones. The 24-hour phone
        ' is not trimmed.
        TextEdit1.Text = Trim(TextEdit1.Text)
        RichTextBox1.Text = Trim(RichTextBox1.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da seguradora.")
            TextEdit1.Focus()
            consiste_campos = False
            Exit Function
        End If

        Return True
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Insert mode: the shared stEndereco settings are set before the modal dialog, with "SP"
        ' as the default state. The new row takes tbEndereco's schema but is added only if the
        ' dialog sets confirma.
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.estado = "SP"
        stEnderecoLinha = tbEndereco.NewRow
        frmEndereco.ShowDialog()
        If stEndereco.confirma = True Then
            tbEndereco.Rows.Add(stEnderecoLinha)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not Rotinas.linha_valida(GridView4) Then Exit Sub

        ' Edit mode passes the selected row itself and does not add it afterwards, so the change
        ' relies on the dialog writing to that row.
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        frmEndereco.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not Rotinas.linha_valida(GridView4) Then Exit Sub

        ' The selected row is placed in stEnderecoLinha before excluir_endereco is called with the
        ' table.
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        excluir_endereco(tbEndereco)
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        ' Same insert pattern as addresses, using stFone and frmFone on tbFone.
        stFone.operacao = "I"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.NewRow
        frmFone.ShowDialog()
        If stFone.confirma = True Then
            tbFone.Rows.Add(stFoneLinha)
        End If
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        ' Edit relies on frmFone changing the passed row in place.
        stFone.operacao = "A"
        stFone.confirma = False
        stFone.mostrartipo = True
        stFoneLinha = tbFone.Rows(wn_linhadev(GridView1))
        frmFone.ShowDialog()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        ' Deletion goes through excluir_fone with the selected row in stFoneLinha.
        stFoneLinha = tbFone.Rows(wn_linhadev(GridView1))
        excluir_fone(tbFone)
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        ' Same insert pattern, using stInternet and frmInternet on tbInternet.
        stInternet.operacao = "I"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        stInternetLinha = tbInternet.NewRow
        frmInternet.ShowDialog()
        If stInternet.confirma = True Then
            tbInternet.Rows.Add(stInternetLinha)
        End If
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        If Not Rotinas.linha_valida(GridView5) Then Exit Sub

        stInternet.operacao = "A"
        stInternet.confirma = False
        stInternet.mostrartipo = True
        ' The selected row from GridView5 is edited in place by frmInternet.
        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))
        frmInternet.ShowDialog()
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        If Not Rotinas.linha_valida(GridView5) Then Exit Sub

        ' Deletion goes through excluir_internet with the selected row in stInternetLinha.
        stInternetLinha = tbInternet.Rows(wn_linhadev(GridView5))
        excluir_internet(tbInternet)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Contacts pass only the operation code through wc_operacao. No row is handed over here.
        wc_operacao = "I"
        frmSeguradorasContatos.ShowDialog()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        wc_operacao = "A"
        frmSeguradorasContatos.ShowDialog()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not linha_valida(GridView2) Then Exit Sub

        ' Delete followed by AcceptChanges removes the row from tbContatos outright. The change is
        ' still detected on confirm because the comparison uses the original table.
        If Rotinas.confirma("Excluir", "Pode excluir contato " & Trim(tbContatos.Rows(wn_linhadev(GridView2)).Item("nome")) & " ?", True) Then
            tbContatos.Rows(wn_linhadev(GridView2)).Delete()
            tbContatos.AcceptChanges()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' The exit prompt appears only when the save button is available. Otherwise the form
        ' closes at once.
        If stVar.botao_salvar Then
            If Rotinas.confirma("Sair", "Pode sair sem salvar ?", True) Then Dispose()
        Else
            Dispose()
        End If
    End Sub
End Class
