' Screen for maintenance work: it runs SQL typed by the user against the shared connection cn, and
' it offers fixed repair jobs on the clientes and seg_proposta tables. Each button handler builds
' its own SqlCommand on cn. It first checks the input with a consiste_ function or asks confirma,
' then reports through mensagem or erro_comum. The key-fixing jobs need a set call order: a load
' button fills the form-level tables tbGrupos and tbPropostas, and the matching fix button then
' reads them. Region conversion and the value test call a web service chosen by wc_tipoacesso.
Imports System.Data.SqlClient

Public Class frmAreaManutencao

    ''' <summary>
    ''' Result table of the free SELECT. Its rows and columns are emptied before each query so that
    ''' columns from an earlier query never linger.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' Both load buttons share this table and tbPropostas, one grouping by chaveorigem and one by
    ''' chavepasta, and both fix buttons read them. A fix button therefore works only after its own
    ''' load button has run; after the other load, the missing column raises an exception inside the
    ''' loop and the transaction is rolled back.
    ''' </summary>
    Dim tbGrupos As New DataTable
    Dim tbPropostas As New DataTable

    ''' <summary>
    ''' Starts with all four command boxes empty and shows the current region code taken from
    ''' stRegiao.
    ''' </summary>
    Private Sub frmAreaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtSelect.Text = ""
        txtUpdate.Text = ""
        txtDelete.Text = ""

        txtOutros.Text = ""


        lblRegiao.Text = "Região Atual: " & stRegiao.codigo
    End Sub

    ''' <summary>
    ''' Runs the SELECT text and shows the result read-only in GridControl1.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not consiste_select() Then
            Exit Sub
        End If

        ' Unbinding the grid and clearing its columns lets the grid build fresh columns from the
        ' new result when it is bound again.
        tb.Rows.Clear()
        tb.Columns.Clear()
        GridControl1.DataSource = DBNull.Value
        GridView1.Columns.Clear()

        Dim cms As New SqlCommand

        cms.Connection = cn
        cms.CommandText = txtSelect.Text

        ' SqlDataAdapter.Fill opens a closed connection and closes it again by itself, so there is
        ' no cn.Open here. If the query fails, the error is shown and tb is still bound with
        ' whatever Fill had loaded.
        Try
            Dim daC As New SqlDataAdapter(cms)
            daC.Fill(tb)
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        GridControl1.DataSource = tb
        GridView1.RefreshData()

        Dim i As Integer
        ' One pass per result column turns off editing and focus, so the grid is view only. This
        ' relies on the bound view having created its columns in the same order as the table
        ' columns.
        For i = 0 To tb.Columns.Count - 1
            GridView1.Columns(i).OptionsColumn.AllowEdit = False
            GridView1.Columns(i).OptionsColumn.AllowFocus = False
        Next


    End Sub

    ''' <summary>
    ''' Runs the UPDATE text only after consiste_update passes and the user confirms.
    ''' ExecuteNonQuery needs cn open, so cn is opened here and fechar_cn is called on both the
    ''' success path and the error path.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not consiste_update() Then
            Exit Sub
        End If

        If Not confirma("UPDATE", "Pode executar comando UPDATE ?", True) Then
            Exit Sub
        End If

        Dim cms As New SqlCommand

        cms.Connection = cn
        cms.CommandText = txtUpdate.Text

        Try
            cn.Open()
            cms.ExecuteNonQuery()
            fechar_cn(cn)
            mensagem("AtençÃo!", "Comando efetuado com sucesso!")
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the UPDATE button, applied to the DELETE box and gated by consiste_delete.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not consiste_delete() Then
            Exit Sub
        End If

        If Not confirma("DELETE", "Pode executar comando DELETE ?", True) Then
            Exit Sub
        End If

        Dim cms As New SqlCommand

        cms.Connection = cn
        cms.CommandText = txtDelete.Text

        Try
            cn.Open()
            cms.ExecuteNonQuery()
            fechar_cn(cn)
            mensagem("AtençÃo!", "Comando efetuado com sucesso!")
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for free commands in txtOutros, gated by consiste_outros.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If Not consiste_outros() Then
            Exit Sub
        End If

        If Not confirma("OUTROS", "Pode executar comando OUTROS ?", True) Then
            Exit Sub
        End If

        Dim cms As New SqlCommand

        cms.Connection = cn
        cms.CommandText = txtOutros.Text

        Try
            cn.Open()
            cms.ExecuteNonQuery()
            fechar_cn(cn)
            mensagem("AtençÃo!", "Comando efetuado com sucesso!")
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites clientes.codigocliente as codcli left-padded with zeros to six characters. Each
    ''' digit count gets its own UPDATE, and all of them run on one opened connection.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Not confirma("Códigos", "Pode REORGANIZAR CÓDIGOS ?", True) Then
            Exit Sub
        End If

        Dim cms As New SqlCommand

        cms.Connection = cn

        Try
            cn.Open()

            ' In SQL Server, str() returns a right-aligned string padded with spaces, so
            ' ltrim/rtrim strip the spaces before the zeros are added. Example: codcli 42 falls in
            ' the 10..99 range, and '0000' + '42' gives '000042'; codcli 0 becomes '000000'.
            cms.CommandText = "update clientes set codigocliente='00000' + ltrim(rtrim(str(codcli))) where codcli <10"
            cms.ExecuteNonQuery()

            cms.CommandText = "update clientes set codigocliente='0000' + ltrim(rtrim(str(codcli))) where codcli >=10 and codcli <=99"
            cms.ExecuteNonQuery()

            cms.CommandText = "update clientes set codigocliente='000' + ltrim(rtrim(str(codcli))) where codcli >=100 and codcli <=999"
            cms.ExecuteNonQuery()

            cms.CommandText = "update clientes set codigocliente='00' + ltrim(rtrim(str(codcli))) where codcli >=1000 and codcli <=9999"
            cms.ExecuteNonQuery()

            cms.CommandText = "update clientes set codigocliente='0' + ltrim(rtrim(str(codcli))) where codcli >=10000 and codcli <=99999"
            cms.ExecuteNonQuery()

            ' Six-digit codes get no padding, so 123456 stays '123456'. Rows with codcli of
            ' 1000000 or more match none of the six statements and keep their old code.
            cms.CommandText = "update clientes set codigocliente=ltrim(rtrim(str(codcli))) where codcli >=100000 and codcli <=999999"
            cms.ExecuteNonQuery()

            ' The six statements run outside any transaction, so an exception partway leaves the
            ' earlier ranges already rewritten.
            cn.Close()
            mensagem("AtençÃo!", "Comando efetuado com sucesso!")
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
        End Try
    End Sub

    '*****************************************************************************'
    '*****************************************************************************'
    '*****************************************************************************'
    '*****************************************************************************'
#Region "Consistências Mostra"

    ''' <summary>
    ''' Lower-cases the SELECT text and writes it back to the box, so the query runs with the
    ''' lowered text. Returns False after a message when verificar_texto_existe_string does not find
    ''' "select".
    ''' </summary>
    Public Function consiste_select() As Boolean
        txtSelect.Text = LCase(txtSelect.Text)

        If Not verificar_texto_existe_string(txtSelect.Text, "select") Then
            mensagem("AtençÃo!", "Comando SELECT inválido. Falta comando SELECT.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Requires both "update" and "where" in the text before the UPDATE may run. The first word
    ''' found missing decides the message.
    ''' </summary>
    Public Function consiste_update() As Boolean
        If Not verificar_texto_existe_string(txtUpdate.Text, "update") Then
            mensagem("AtençÃo!", "Comando UPDATE inválido. Falta comando UPDATE.")
            Return False
        End If

        If Not verificar_texto_existe_string(txtUpdate.Text, "where") Then
            mensagem("AtençÃo!", "Comando UPDATE inválido. Falta cláusula WHERE.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Works like consiste_update but for DELETE, and it lower-cases the box text and writes it
    ''' back first.
    ''' </summary>
    Public Function consiste_delete() As Boolean
        txtDelete.Text = LCase(txtDelete.Text)

        If Not verificar_texto_existe_string(txtDelete.Text, "delete") Then
            mensagem("AtençÃo!", "Comando DELETE inválido. Falta comando DELETE.")
            Return False
        End If

        If Not verificar_texto_existe_string(txtDelete.Text, "where") Then
            mensagem("AtençÃo!", "Comando DELETE inválido. Falta cláusula WHERE.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Inverse check: it fails when either "update" or "delete" is found, so those commands must go
    ''' through their own boxes and confirmations.
    ''' </summary>
    Public Function consiste_outros() As Boolean
        If verificar_texto_existe_string(txtOutros.Text, "update") Then
            mensagem("AtençÃo!", "Comando não pode ter a palavra UPDATE.")
            Return False
        End If

        If verificar_texto_existe_string(txtOutros.Text, "delete") Then
            mensagem("AtençÃo!", "Comando não pode ter a palavra DELETE.")
            Return False
        End If


        Return True
    End Function




#End Region

    ''' <summary>
    ''' Loads data for the chaveorigem fix. tbGrupos gets the count of seg_proposta rows per
    ''' chaveorigem, and tbPropostas gets every row's chave, chaveorigem and atual. Both are shown
    ''' read-only in GridControl2 and GridControl3, and both grids are cleared before refilling.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        tbGrupos.Rows.Clear()
        tbGrupos.Columns.Clear()
        tbPropostas.Rows.Clear()
        tbPropostas.Columns.Clear()

        GridControl2.DataSource = DBNull.Value
        GridView2.Columns.Clear()

        GridControl3.DataSource = DBNull.Value
        GridView3.Columns.Clear()

        Dim cms As New SqlCommand

        cms.Connection = cn
        ' qtd is the group size; the fix button only touches groups whose qtd is above 1.
        cms.CommandText = "select count(chaveorigem) as qtd,chaveorigem from seg_proposta group by chaveorigem"

        Dim cms2 As New SqlCommand

        cms2.Connection = cn
        cms2.CommandText = "select chave,chaveorigem,atual from seg_proposta order by seg_proposta.chaveorigem,chave,atual"

        ' Fill opens and closes cn itself. If the first Fill fails, the second is skipped, and the
        ' grids are bound to whatever was loaded.
        Try
            Dim daC As New SqlDataAdapter(cms)
            daC.Fill(tbGrupos)

            daC = New SqlDataAdapter(cms2)
            daC.Fill(tbPropostas)
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        GridControl2.DataSource = tbGrupos
        GridView2.RefreshData()

        GridControl3.DataSource = tbPropostas
        GridView3.RefreshData()

        Dim i As Integer
        'contando Grupos
        For i = 0 To tbGrupos.Columns.Count - 1
            GridView2.Columns(i).OptionsColumn.AllowEdit = False
            GridView2.Columns(i).OptionsColumn.AllowFocus = False
        Next

        'contando Propostas
        For i = 0 To tbPropostas.Columns.Count - 1
            GridView3.Columns(i).OptionsColumn.AllowEdit = False
            GridView3.Columns(i).OptionsColumn.AllowFocus = False
        Next


    End Sub

    ''' <summary>
    ''' Fixes the atual flag per chaveorigem, using the tables last loaded by SimpleButton6. It
    ''' exits silently if either table has no columns or no rows, and then asks for confirmation.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If tbGrupos.Columns.Count = 0 Then
            Exit Sub
        End If

        If tbPropostas.Columns.Count = 0 Then
            Exit Sub
        End If

        If tbGrupos.Rows.Count = 0 Then
            Exit Sub
        End If

        If tbPropostas.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not confirma("Acertar", "Confirma acerto de chaves ?", True) Then
            Exit Sub
        End If


        'declarar DataTable
        Dim tbPR As New DataTable
        ' Scratch table that holds the rows of one group at a time; it is cleared at the start of
        ' each group.
        tbPR.Columns.Add("chave", GetType(Integer))
        tbPR.Columns.Add("chaveorigem", GetType(Integer))
        tbPR.Columns.Add("atual", GetType(Boolean))

        Dim r1, r2, Maior As Integer


        'cms para acerto
        Dim cms1 As New SqlCommand

        cms1.Connection = cn
        ' Runs in two steps: first atual is cleared on every row of the group, then set on one row
        ' by chave. The order matters because the row set by the second statement is also matched
        ' by the first.
        cms1.CommandText = "update seg_proposta set atual=0 where chaveorigem=@pchaveorigem"
        cms1.Parameters.Add("pchaveorigem", SqlDbType.Int)

        Dim cms2 As New SqlCommand

        cms2.Connection = cn
        cms2.CommandText = "update seg_proposta set atual=1 where chave=@pchave"
        cms2.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr As SqlTransaction

        Try
            ' Opening the connection and starting the transaction happen outside the main loop. On
            ' failure the method exits before tr is used, so tr is always assigned when the second
            ' Try runs.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cms1.Transaction = tr
            cms2.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            exibir_aguardando()

            ' Nested scan: for each group with qtd above 1, every detail row is compared, so the
            ' work grows with groups times rows. Example: group chaveorigem 7 with chave 10 (atual
            ' true), 12 (false) and 15 (true) has qtd 3. All three rows get atual 0, then chave 15
            ' gets atual 1. A group whose rows all have atual false is left unchanged.
            For r1 = 0 To tbGrupos.Rows.Count - 1
                'verificar somente grupos com mais do que um
                If tbGrupos.Rows(r1)("qtd") > 1 Then
                    'pegar registros relacionados ao grupos e guardar no tbPR
                    tbPR.Rows.Clear()  'sempre limpar no início
                    For r2 = 0 To tbPropostas.Rows.Count - 1
                        If tbGrupos.Rows(r1)("chaveorigem") = tbPropostas.Rows(r2)("chaveorigem") Then
                            'adicionando registro no tbPR
                            tbPR.Rows.Add()
                            tbPR.Rows(tbPR.Rows.Count - 1)("chave") = tbPropostas.Rows(r2)("chave")
                            tbPR.Rows(tbPR.Rows.Count - 1)("chaveorigem") = tbPropostas.Rows(r2)("chaveorigem")
                            tbPR.Rows(tbPR.Rows.Count - 1)("atual") = tbPropostas.Rows(r2)("atual")
                        End If
                    Next

                    'conferindo
                    If tem_atual(tbPR) Then
                        'obtendo chave
                        Maior = retorna_maior_chave(tbPR)

                        'executar função
                        cms1.Parameters("pchaveorigem").Value = tbPR.Rows(0)("chaveorigem")
                        ' The group key comes from the first row of tbPR. That row exists because
                        ' tem_atual found a row, and every row in tbPR shares the key.
                        cms1.ExecuteNonQuery()

                        cms2.Parameters("pchave").Value = Maior
                        cms2.ExecuteNonQuery()

                    End If
                End If
            Next

            ' The updates for all groups are committed together; any exception in the loop rolls
            ' all of them back.
            tr.Commit()
            fechar_cn(cn)
            fechar_aguardando()
            mensagem("Atenção!", "Processo concluído com sucesso.")
        Catch ex As Exception
            fechar_aguardando()
            ' The rollback has its own Try, so a failing rollback still reaches erro_comum instead
            ' of escaping the handler.
            Try
                tr.Rollback()
                fechar_cn(cn)
                erro_comum(Err.Description)
            Catch ex1 As Exception
                erro_comum(Err.Description)
            End Try
        End Try


    End Sub

    ''' <summary>
    ''' Returns True as soon as one row has atual true. Returns False for an empty table or when no
    ''' row has it.
    ''' </summary>
    Public Function tem_atual(tbAtual As DataTable) As Boolean
        Dim r As Integer
        Dim vf As Boolean = False

        For r = 0 To tbAtual.Rows.Count - 1
            If tbAtual.Rows(r)("atual") = True Then
                vf = True
                Exit For
            End If
        Next

        Return vf
    End Function

    ''' <summary>
    ''' Linear scan for the highest chave. Because it starts at -1, an empty table returns -1; for
    ''' keys 10, 12 and 15 the result is 15.
    ''' </summary>
    Public Function retorna_maior_chave(tbAtual As DataTable) As Integer
        Dim r As Integer
        Dim c As Integer = -1

        For r = 0 To tbAtual.Rows.Count - 1
            If tbAtual.Rows(r)("chave") > c Then
                c = tbAtual.Rows(r)("chave")
            End If
        Next

        Return c
    End Function

    ''' <summary>
    ''' Converts the system from region 1 to region 2 through the web service. It refuses unless the
    ''' current region is 1 and asks for confirmation twice.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If Not stRegiao.codigo = 1 Then
            mensagem("Atenção!", "Para fazer a conversão, o sistema deve estar na Região 1")
            Exit Sub
        End If

        If Not confirma("Converter", "Esta operação não pode ser desfeita. Deseja converter o sistema para Região 2 ?", True) Then
            Exit Sub
        End If

        If Not confirma("Converter", "Tem certeza ?", True) Then
            Exit Sub
        End If

        Dim conecta As Boolean = True
        ' This local table shadows the form field tb, so the grid showing the SELECT result is not
        ' affected.
        Dim tb As New DataTable
        'rodar função
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tb = webservicelocal.frmConverterRegiao(wc_wregcliente, 2)
                Catch ex As Exception
                    conecta = False
                End Try
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webSyteLio.ServiceSoapClient
                    ws = criar_obj_web(0)
                    tb = ws.frmConverterRegiao(wc_wregcliente, 2)
                Catch ex As Exception
                    conecta = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If conecta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a table whose first row carries vf, the success flag, and
        ' mensagem, the error text.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
        Else
            mensagem("Atenção!", "Conversão Realizada. Feche o sistema e abra novamente para concluir as alterações.")

            ' The region changes in memory only after the service reports success, and the form is
            ' then disposed; the user is told to restart to finish.
            stRegiao.codigo = 2

            Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Resets the access counter after confirmation by calling alterar_sequencia with 0.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        If Not confirma("Contador", "Confirma reset de contador de acessos ?", True) Then
            Exit Sub
        End If

        alterar_sequencia(0)

        mensagem("Atenção!", "Contador incializado.")
    End Sub

    ''' <summary>
    ''' Opens the testedata form modally.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        testedata.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends the calValor value to testevalor_salvar and reports the vf/mensagem result. With
    ''' access type "D" it only shows a message and makes no call.
    ''' </summary>
    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        Dim valor As Double

        valor = calValor.Value

        Dim conecta As Boolean = True
        Dim tb As New DataTable
        'rodar função
        If wc_tipoacesso = "D" Then
            mensagem("Atenção", "Teste Remoto")
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webSyteLio.ServiceSoapClient
                    ws = criar_obj_web(0)

                    tb = ws.testevalor_salvar(wc_wregcliente, valor)
                Catch ex As Exception
                    conecta = False
                End Try
            Finally
                fechar_aguardando()
            End Try

            If conecta = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
            Else
                mensagem("Atenção", "Teste OK")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads data for the chavepasta fix, the same way as SimpleButton6 but grouped by chavepasta.
    ''' It reuses tbGrupos and tbPropostas, so it replaces any chaveorigem data loaded before.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        tbGrupos.Rows.Clear()
        tbGrupos.Columns.Clear()
        tbPropostas.Rows.Clear()
        tbPropostas.Columns.Clear()

        GridControl2.DataSource = DBNull.Value
        GridView2.Columns.Clear()

        GridControl3.DataSource = DBNull.Value
        GridView3.Columns.Clear()

        Dim cms As New SqlCommand

        cms.Connection = cn
        cms.CommandText = "select count(chavepasta) as qtd,chavepasta from seg_proposta group by chavepasta"

        Dim cms2 As New SqlCommand

        cms2.Connection = cn
        cms2.CommandText = "select chave,chavepasta,atual from seg_proposta order by seg_proposta.chave,chavepasta,atual"

        Try
            Dim daC As New SqlDataAdapter(cms)
            daC.Fill(tbGrupos)

            daC = New SqlDataAdapter(cms2)
            daC.Fill(tbPropostas)
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        ' The tables are shown in GridControl5 and GridControl4. The clearing above targets
        ' GridControl2 and GridControl3, which are left unbound.
        GridControl5.DataSource = tbGrupos
        GridView5.RefreshData()

        GridControl4.DataSource = tbPropostas
        GridView4.RefreshData()

        Dim i As Integer
        'contando Grupos
        For i = 0 To tbGrupos.Columns.Count - 1
            GridView5.Columns(i).OptionsColumn.AllowEdit = False
            GridView5.Columns(i).OptionsColumn.AllowFocus = False
        Next

        'contando Propostas
        For i = 0 To tbPropostas.Columns.Count - 1
            GridView4.Columns(i).OptionsColumn.AllowEdit = False
            GridView4.Columns(i).OptionsColumn.AllowFocus = False
        Next
    End Sub

    ''' <summary>
    ''' Same fix as SimpleButton7, keyed by chavepasta and needing the tables from SimpleButton13.
    ''' In each chavepasta group that has more than one row and at least one current row, all rows
    ''' get atual 0 and the highest chave gets atual 1, all in one transaction.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        If tbGrupos.Columns.Count = 0 Then
            Exit Sub
        End If

        If tbPropostas.Columns.Count = 0 Then
            Exit Sub
        End If

        If tbGrupos.Rows.Count = 0 Then
            Exit Sub
        End If

        If tbPropostas.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not confirma("Acertar", "Confirma acerto de chaves ?", True) Then
            Exit Sub
        End If


        'declarar DataTable
        Dim tbPR As New DataTable
        tbPR.Columns.Add("chave", GetType(Integer))
        tbPR.Columns.Add("chavepasta", GetType(Integer))
        tbPR.Columns.Add("atual", GetType(Boolean))

        Dim r1, r2, Maior As Integer


        'cms para acerto
        Dim cms1 As New SqlCommand

        cms1.Connection = cn
        cms1.CommandText = "update seg_proposta set atual=0 where chavepasta=@pchavepasta"
        cms1.Parameters.Add("pchavepasta", SqlDbType.Int)

        Dim cms2 As New SqlCommand

        cms2.Connection = cn
        cms2.CommandText = "update seg_proposta set atual=1 where chave=@pchave"
        cms2.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cms1.Transaction = tr
            cms2.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            exibir_aguardando()

            For r1 = 0 To tbGrupos.Rows.Count - 1
                'verificar somente grupos com mais do que um
                If tbGrupos.Rows(r1)("qtd") > 1 Then
                    'pegar registros relacionados ao grupos e guardar no tbPR
                    tbPR.Rows.Clear()  'sempre limpar no início
                    For r2 = 0 To tbPropostas.Rows.Count - 1
                        If tbGrupos.Rows(r1)("chavepasta") = tbPropostas.Rows(r2)("chavepasta") Then
                            'adicionando registro no tbPR
                            tbPR.Rows.Add()
                            tbPR.Rows(tbPR.Rows.Count - 1)("chave") = tbPropostas.Rows(r2)("chave")
                            tbPR.Rows(tbPR.Rows.Count - 1)("chavepasta") = tbPropostas.Rows(r2)("chavepasta")
                            tbPR.Rows(tbPR.Rows.Count - 1)("atual") = tbPropostas.Rows(r2)("atual")
                        End If
                    Next

                    'conferindo
                    If tem_atual(tbPR) Then
                        'obtendo chave
                        Maior = retorna_maior_chave(tbPR)

                        'executar função
                        cms1.Parameters("pchavepasta").Value = tbPR.Rows(0)("chavepasta")
                        cms1.ExecuteNonQuery()

                        cms2.Parameters("pchave").Value = Maior
                        cms2.ExecuteNonQuery()

                    End If
                End If
            Next

            tr.Commit()
            fechar_cn(cn)
            fechar_aguardando()
            mensagem("Atenção!", "Processo concluído com sucesso.")
        Catch ex As Exception
            fechar_aguardando()
            Try
                tr.Rollback()
                fechar_cn(cn)
                erro_comum(Err.Description)
            Catch ex1 As Exception
                erro_comum(Err.Description)
            End Try
        End Try
    End Sub
End Class
