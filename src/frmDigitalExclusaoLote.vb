' Lets the user find stored digital files older than a cut-off date, optionally limited to one
' origin, mark them and delete them in a batch. Each server call goes to webservicelocal when
' wc_tipoacesso is "D", and otherwise to a SOAP client built by criar_obj_web(0). Load fills the
' origin list. The search button fills tbDigital, which the grid shows. Viewing, marking and
' deleting all work on tbDigital, so they only act after a search. Deleting a file removes its
' server record first and then its file under stDigital.pastadigital, writing the outcome into
' each row.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmDigitalExclusaoLote
    ''' <summary>
    ''' Holds the rows of the last search and is shared by the grid, the viewer, the mark buttons
    ''' and the delete routine.
    ''' </summary>
    Dim tbDigital As DataTable = New DataTable
    Dim tbOrigem As DataTable = New DataTable

    Private Sub frmDigitalExclusaoLote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the origin list cannot be loaded, the form disposes itself instead of opening.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' The default cut-off is five years back, so it passes the two-year minimum checked on
        ' search.
        dtData.DateTime = Today.AddYears(-5)

        rOrigem.Checked = False
        cOrigem.Enabled = False
        ' Preselects the first origin's key, so the combo already has a value when the origin
        ' filter is switched on.
        cOrigem.EditValue = tbOrigem.Rows(0)("chave")
    End Sub


    ''' <summary>
    ''' Returns False and shows an error when tb_Vazia flags the reply or any call throws. The wait
    ''' indicator is closed on both paths.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbOrigem.Rows.Clear()
        tbOrigem.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbOrigem = webservicelocal.dsDigital_digital_origem(wc_wregcliente)
            Else
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = criar_obj_web(0) 'criar o webservice conforme os dados de endereço e porta
                tbOrigem = webService.dsDigital_digital_origem(wc_wregcliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbOrigem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            DigitalorigemBindingSource.DataSource = tbOrigem

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rOrigem_CheckedChanged(sender As Object, e As EventArgs) Handles rOrigem.CheckedChanged
        ' The origin combo can only be edited while the origin filter is checked.
        cOrigem.Enabled = rOrigem.Checked
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The cut-off must be at least two years before today. For example, today minus one year
        ' is rejected, while the default of today minus five years passes.
        If dtData.DateTime > Today.AddYears(-2) Then
            mensagem("Atenção!", "Data de corte mínima para exclusão de 2 anos.")
            Exit Sub
        End If

        ' Stays 0 when the origin filter is off; otherwise it takes the selected origin key.
        Dim wn_origem As Integer = 0
        If rOrigem.Checked Then
            wn_origem = cOrigem.EditValue
        End If

        tbDigital.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDigital = webservicelocal.dsDigital_lote_exclusao(wc_wregcliente,
                                                                       dtData.DateTime, wn_origem)
            Else
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = criar_obj_web(0) 'criar o webservice conforme os dados de endereço e porta
                tbDigital = webService.dsDigital_lote_exclusao(wc_wregcliente,
                                                                  dtData.DateTime, wn_origem)
            End If
            fechar_aguardando()
            If tb_Vazia(tbDigital) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' Rebinding the grid to the new table replaces the previous search results.
            DigitalexclusaoBindingSource.DataSource = tbDigital
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navVisualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVisualizar.LinkClicked
        ' Before any search the table is empty, so there is nothing to open.
        If tbDigital.Rows.Count = 0 Then
            Exit Sub
        End If
        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione um arquivo.")
            Exit Sub
        End If

        ' The index from wn_linhadev(GridView1) is used directly as a row index into tbDigital.
        Dim Reg As DataRow = tbDigital.Rows(wn_linhadev(GridView1))
        Dim stArquivo As String
        ' The file path is the digital folder plus the trimmed file name from the row.
        stArquivo = stDigital.pastadigital & "\" & Trim(Reg("nomearquivo"))
        Dim theFile As New IO.FileInfo(stArquivo)
        Dim fileOk As Boolean = theFile.Exists
        If Not fileOk Then
            mensagem("Atenção!", "Arquivo não encontrado.")
            Exit Sub
        End If
        Try
            ' Opens the file with the program associated with its type.
            Process.Start(stArquivo)

        Catch ex As Exception
            mensagem("Atenção!", "Não foi possivel abrir o arquivo.")
            Exit Sub
        End Try
    End Sub

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        marca_desmarca(True)
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        marca_desmarca(False)
    End Sub

    ''' <summary>
    ''' Sets marcar on every row. AcceptChanges then commits the edits, so the rows carry no pending
    ''' changes.
    ''' </summary>
    Public Function marca_desmarca(wl_marca As Boolean) As Boolean
        exibir_aguardando()
        Dim wn_i As Integer
        For wn_i = 0 To tbDigital.Rows.Count - 1
            Dim Reg As DataRow = tbDigital.Rows(wn_i)
            Reg("marcar") = wl_marca
        Next
        tbDigital.AcceptChanges()
        fechar_aguardando()

        Return True
    End Function

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        Dim wn_i As Integer
        Dim wn_qt As Integer = 0
        Dim wn_jaExcluido As Integer = 0

        exibir_aguardando()
        ' The first pass only counts the marked rows and those already flagged excluido; it
        ' changes nothing.
        For wn_i = 0 To tbDigital.Rows.Count - 1
            Dim Reg As DataRow = tbDigital.Rows(wn_i)
            If Reg("marcar") = True Then
                If Reg("excluido") = True Then
                    wn_jaExcluido = wn_jaExcluido + 1
                End If
                wn_qt = wn_qt + 1
            End If
        Next
        fechar_aguardando()

        If wn_qt = 0 Then
            mensagem("Atenção!", "Não foram selecionados documentos para exclusão.")
            Exit Sub
        End If

        ' One already-deleted marked row blocks the whole batch. For example, with 3 marked and 1
        ' of them excluido, nothing is deleted.
        If wn_jaExcluido <> 0 Then
            mensagem("Atenção!", "Não podem ser marcados arquivos que já foram excluído. Faça novo filtro.")
            Exit Sub
        End If

        ' Picks a singular or plural confirmation; "n0" formats the count with thousand separators
        ' and no decimals.
        If wn_qt = 1 Then
            If confirma("Excluir", "Deseja excluir DEFINITIVAMENTE 1 arquivo digitai ?", True) = False Then
                Exit Sub
            End If
        Else
            If confirma("Excluir", "Deseja excluir DEFINITIVAMENTE " & Format(wn_qt, "n0") & " arquivos digitais ?", True) = False Then
                Exit Sub
            End If
        End If

        exibir_aguardando()

        Dim wc_res As String
        ' The second pass deletes marked rows one at a time, and a failure does not stop the loop.
        ' On success the row is flagged excluido, shows EXCLUÍDO and is unmarked. On failure the
        ' row stays marked and resultado holds the error text.
        For wn_i = 0 To tbDigital.Rows.Count - 1
            Dim Reg As DataRow = tbDigital.Rows(wn_i)
            If Reg("marcar") = True Then
                wc_res = excluir_arquivo(Reg("chave"), Reg("nomearquivo"))
                If wc_res = "" Then
                    Reg("excluido") = True
                    Reg("resultado") = "EXCLUÍDO"
                    Reg("marcar") = False
                Else
                    Reg("resultado") = wc_res
                End If
            End If
        Next
        fechar_aguardando()

    End Sub

    ''' <summary>
    ''' Returns "" on success or an error text. The server record is removed first, and the local
    ''' file is only touched after the server reports vf True. A file that is already missing counts
    ''' as success.
    ''' </summary>
    Public Function excluir_arquivo(wn_chave As Integer, wc_nomearquivo As String) As String
        Dim wc_vf As String = ""

        Dim wl_ret As Boolean = True
        Dim tbControle As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                tbControle = webservicelocal.web_excluir_registro(wc_wregcliente, "digital", "chave", wn_chave)
            Catch ex As Exception
                wl_ret = False
            End Try
        Else 'pelo site   
            Try
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = criar_obj_web(0) 'criar o webservice conforme os dados de endereço e porta
                tbControle = webService.web_excluir_registro(wc_wregcliente, "digital", "chave", wn_chave)
            Catch ex As Exception
                wl_ret = False
            End Try
        End If
        ' Any exception from the service call is reported as a connection failure.
        If wl_ret = False Then
            wc_vf = "Não foi possível conectar Servidor."
            Return wc_vf
        End If

        ' The server's verdict is read from the vf and mensagem columns of the first reply row.
        If tbControle.Rows(0)("vf") = False Then
            wc_vf = tbControle.Rows(0)("mensagem")
            Return wc_vf
        End If

        Dim theFile As New IO.FileInfo(stDigital.pastadigital & "\" & wc_nomearquivo)
        Try
            If theFile.Exists Then
                theFile.Delete()
            End If

        Catch ex As Exception
            ' Err.Description carries the message of the exception raised while deleting.
            wc_vf = Err.Description
            Return wc_vf
        End Try

        Return wc_vf
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing from the nav bar disposes the form directly.
        Me.Dispose()
    End Sub

End Class
