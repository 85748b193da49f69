''' <summary>
''' Edits the extra fields of one record: it loads the field definitions and their stored values
''' from the server, builds a single-row table with one column per field and a matching row in the
''' vertical grid, and sends the filled values back on save. The load event calls carrega_dataset,
''' adds the one data row, then monta_vgrid, which calls adicionar_campos for each field. Focus
''' changes call carregar_combo to refill the shared combo editor with suggestions for the focused
''' text field. Column names ("C" plus a five-character code) and row names ("row" + column + "X")
''' are cut apart by position in carregar_combo and in the save handler, so all three must keep the
''' same layout.
''' </summary>
Public Class frmCamposExtras
    Dim tbCampos As New DataTable
    Dim tbConteudo As New DataTable
    Dim tbCombo As New DataTable
    Private Sub frmCamposExtras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows are cleared so that the row added below is row 0, the only row every method reads
        ' and writes.
        DsExtras.campos.Rows.Clear()

        ' On a failed load the form is disposed and nothing else runs.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Must come before monta_vgrid, because adicionar_campos writes each stored value into
        ' Rows(0).
        DsExtras.campos.Rows.Add()
        Me.Text = stExtras.tituloform
        LabelControl1.Text = stExtras.tituloframe

        monta_vgrid()

        ' One column is added per definition row, so zero columns means the server returned no
        ' fields.
        If DsExtras.campos.Columns.Count = 0 Then
            mensagem("Atenção!", "Não existem campos extras cadastrados. Cadastre os campos antes de usar esta opção.")

            Me.Dispose()
        Else
            carregar_combo(0)
        End If

        ' The cancel handler checks the same flag to decide whether to ask before closing.
        SimpleButton2.Enabled = stExtras.mostrar_salvar
    End Sub

    ''' <summary>
    ''' Fills tbCampos with field definitions and tbConteudo with stored values, both filtered by
    ''' the stExtras settings. On an empty field list or an exception it shows an error and returns
    ''' False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbCampos.Rows.Clear()
        tbConteudo.Rows.Clear()


        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object. Any other value builds a SOAP client
            ' through criar_obj_web(0). Both expose the same calls.
            If wc_tipoacesso = "D" Then
                tbCampos = webservicelocal.frmCamposExtras_campos(wc_wregcliente, stExtras.tabelac, stExtras.campowherec1, stExtras.conector, stExtras.campowherec2, stExtras.orderc, stExtras.valorwherec1, stExtras.valorwherec2)
                tbConteudo = webservicelocal.frmCamposExtras_conteudo(wc_wregcliente, stExtras.tabelav, stExtras.campowherev, stExtras.valorwherev)
            Else
                Dim wn_servidor As New webSyteLio.ServiceSoapClient
                wn_servidor = criar_obj_web(0)
                tbCampos = wn_servidor.frmCamposExtras_campos(wc_wregcliente, stExtras.tabelac, stExtras.campowherec1, stExtras.conector, stExtras.campowherec2, stExtras.orderc, stExtras.valorwherec1, stExtras.valorwherec2)
                tbConteudo = wn_servidor.frmCamposExtras_conteudo(wc_wregcliente, stExtras.tabelav, stExtras.campowherev, stExtras.valorwherev)
            End If

            fechar_aguardando()
            If tb_Vazia(tbCampos) Or tb_Vazia(tbCampos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds fields in the row order of tbCampos, which the server sorts by stExtras.orderc. Each
    ''' row must carry "codigo", "codtipo" and "descricao".
    ''' </summary>
    Public Function monta_vgrid() As Boolean
        Dim wn_cont As Integer

        For wn_cont = 0 To tbCampos.Rows.Count - 1
            With tbCampos.Rows(wn_cont)
                adicionar_campos(.Item("codigo"), .Item("codtipo"), .Item("descricao"))
            End With
        Next

        VGridControl1.RefreshDataSource()

        Return True
    End Function
    ''' <summary>
    ''' A codtipo of 1 gives a text column edited by the combo. Any other value gives a DateTime
    ''' column edited by the date editor.
    ''' </summary>
    Public Function adicionar_campos(wn_codigo As Integer, wn_codtipo As Integer, wc_campo As String) As Boolean
        Dim wc_nomedocampo As String

        Dim wn_cont As Integer

        wc_nomedocampo = nome_do_campo(wn_codigo)

        If wn_codtipo = 1 Then
            DsExtras.campos.Columns.Add(wc_nomedocampo, System.Type.GetType("System.String"))
        Else
            DsExtras.campos.Columns.Add(wc_nomedocampo, System.Type.GetType("System.DateTime"))
        End If

        Dim wc_nome As String
        ' For a column named Cnnnnn the row is rowCnnnnnX. carregar_combo reads the code back from
        ' characters 5 to 9.
        wc_nome = "row" & wc_nomedocampo & "X"
        Dim r As New DevExpress.XtraVerticalGrid.Rows.EditorRow

        r.Properties.Caption = Trim(wc_campo) & ":"
        r.Properties.FieldName = wc_nomedocampo
        r.Properties.RowEditName = wc_nome
        r.Properties.Row.Name = wc_nome

        VGridControl1.Rows.Add(r)

        ' If styling fails, only a message is shown. The row and column stay added.
        Try
            VGridControl1.Rows(wc_nome).Properties.RowEdit = IIf(wn_codtipo = 1, RepositoryItemComboBox1, RepositoryItemDateEdit1)
            VGridControl1.Rows(wc_nome).Height = 30
            VGridControl1.Rows(wc_nome).Appearance.Font = New Font("Tahoma", 11)
        Catch ex As Exception
            mensagem("Atenção!", "Falha na construção dos campos. Entre em contato com o suporte.")
        End Try

        ' Every content row with a matching codcampo is copied, so when there are duplicates the
        ' last one wins.
        For wn_cont = 0 To tbConteudo.Rows.Count - 1
            With tbConteudo.Rows(wn_cont)
                If .Item("codcampo") = wn_codigo Then
                    If wn_codtipo = 1 Then
                        DsExtras.campos.Rows(0).Item(wc_nomedocampo) = .Item("descricao")
                    Else
                        DsExtras.campos.Rows(0).Item(wc_nomedocampo) = .Item("data")
                    End If

                End If
            End With
        Next

        Return True
    End Function

    Public Function nome_do_campo(wn_codigo As Integer) As String
        Dim wc_nome As String
        wc_nome = ""

        ' The save handler reads the code back from characters 2 to 6 of this name.
        wc_nome = "C" & strzeron(wn_codigo, 5)

        Return wc_nome
    End Function

    Private Sub VGridControl1_FocusedRowChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.FocusedRowChangedEventArgs) Handles VGridControl1.FocusedRowChanged
        carregar_combo(VGridControl1.FocusedRow.Index)
    End Sub

    ''' <summary>
    ''' Loads the distinct suggestions for the focused field into RepositoryItemComboBox1. Every
    ''' text row shares this editor, so it is reloaded on each focus change.
    ''' </summary>
    Public Function carregar_combo(wn_linha As Integer)
        ' The list is cleared first so a date row or a failed load never shows the previous
        ' field's items.
        RepositoryItemComboBox1.Items.Clear()

        Dim wc_nome As String
        wc_nome = VGridControl1.FocusedRow.Name

        If Not VGridControl1.Rows(wc_nome).Properties.RowType.ToString = "System.String" Then
            Return True
        End If

        ' Skips "rowC" and takes the five code characters. The next line converts them implicitly
        ' to an Integer.
        wc_nome = Mid(wc_nome, 5, 5)
        Dim wn_codigo As Integer
        wn_codigo = wc_nome
        Dim wn_cont As Integer

        tbCombo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCombo = webservicelocal.frmCamposExtras_combo(wc_wregcliente, stExtras.tabelav, wn_codigo)
            Else
                Dim wn_servidor As New webSyteLio.ServiceSoapClient
                wn_servidor = criar_obj_web(0)
                tbCombo = wn_servidor.frmCamposExtras_combo(wc_wregcliente, stExtras.tabelav, wn_codigo)
            End If

            fechar_aguardando()
            ' An empty result leaves the combo empty.
            If tb_Vazia(tbCombo) Then
                Return False
            End If

            For wn_cont = 0 To tbCombo.Rows.Count - 1
                With tbCombo.Rows(wn_cont)
                    ' Null or blank descriptions are left out of the list.
                    If Not IsDBNull(.Item("descricao")) Then
                        If Not Trim(.Item("descricao")) = "" Then
                            RepositoryItemComboBox1.Items.Add(.Item("descricao"))
                        End If
                    End If
                End With
            Next

            Return True
        Catch ex As Exception
            fechar_aguardando()
            Return False
        End Try
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If confirma("Salvar", "Pode salvar campos extras ?", False) = False Then
            Exit Sub
        End If

        ' Commits any edit still open in the grid into row 0 before its values are read.
        Me.CamposBindingSource.EndEdit()

        Dim wn_cont As Integer
        Dim wn_codcampo As Integer
        Dim WD_DATA As Date

        Dim wlExtras As New DataTable("extra")
        wlExtras.Columns.Add("codcampo", GetType(System.Int32))
        wlExtras.Columns.Add("descricao", GetType(System.String))
        wlExtras.Columns.Add("data", GetType(System.DateTime))

        For wn_cont = 0 To DsExtras.campos.Columns.Count - 1
            With DsExtras.campos.Columns(wn_cont)
                ' Null or blank cells are skipped, so those fields are not sent. Date cells go
                ' through the same Trim test as text.
                If IsDBNull(DsExtras.campos.Rows(0).Item(.ColumnName)) Then
                    Continue For
                End If

                If Trim(DsExtras.campos.Rows(0).Item(.ColumnName)) = "" Then
                    Continue For
                End If

                ' Turns a column name such as Cnnnnn back into the numeric field code.
                wn_codcampo = Mid(.ColumnName, 2, 5)
                wlExtras.Rows.Add()
                wlExtras.Rows(wlExtras.Rows.Count - 1).Item("codcampo") = wn_codcampo

                ' Text fields send descricao and a null data. Date fields send an empty descricao
                ' and the date after data12.
                If .DataType.ToString = "System.String" Then
                    wlExtras.Rows(wlExtras.Rows.Count - 1).Item("descricao") = Trim(DsExtras.campos.Rows(0).Item(.ColumnName))
                    wlExtras.Rows(wlExtras.Rows.Count - 1).Item("data") = DBNull.Value
                Else
                    WD_DATA = DsExtras.campos.Rows(0).Item(.ColumnName)
                    WD_DATA = data12(WD_DATA)
                    wlExtras.Rows(wlExtras.Rows.Count - 1).Item("descricao") = ""
                    wlExtras.Rows(wlExtras.Rows.Count - 1).Item("data") = WD_DATA
                End If

            End With
        Next
        wlExtras.AcceptChanges()

        Dim vf As Boolean
        vf = True
        Dim wn_resultado As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wn_resultado = webservicelocal.frmCamposExtras_Salvar(wc_wregcliente, stExtras.tabelav, stExtras.campowherev, stExtras.valorwherev, wlExtras)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wn_servidor As New webSyteLio.ServiceSoapClient
                wn_servidor = criar_obj_web(0)
                wn_resultado = wn_servidor.frmCamposExtras_Salvar(wc_wregcliente, stExtras.tabelav, stExtras.campowherev, stExtras.valorwherev, wlExtras)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is only False when the service call threw an exception.
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server replies with a table whose row 0 holds a "vf" flag and a "mensagem". On
        ' failure the form stays open, so the user can try again.
        If wn_resultado.Rows(0).Item("vf") = False Then
            erro_comum(wn_resultado.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        Me.Dispose()


    End Sub

    ''' <summary>
    ''' When saving is enabled, the user must confirm leaving without saving. Otherwise the form
    ''' closes at once.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If stExtras.mostrar_salvar = True Then
            If confirma("Sair", "Pode sair sem salvar ?", True) Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If


    End Sub
End Class
