''' <summary>
''' Loads one employee record into ds from a service, binds it to the form, and saves it back. The
''' service is webservicelocal when wc_tipoacesso is "D" and a SOAP client from criar_obj_web(0)
''' otherwise; both calls take wc_wregcliente and stFuncionario.codigo. The lookup tables come from
''' frmCadastroFuncionarios.dsTabelas, and an insert gets a row of defaults. A successful save
''' copies selected fields into frmCadastroFuncionarios.tbFuncionarios, sets stFuncionario.confirma
''' and disposes the form. carrega_dataset must run before iniciar_campos, which writes into the
''' table that carrega_dataset fills.
''' </summary>
Public Class frmFichaFuncionario

    ''' <summary>
    ''' Holds the tables returned by the service. Row 0 of func_cadastro is the record being edited
    ''' and the one that is saved.
    ''' </summary>
    Public ds As New DataSet
    Private Sub frmFichaFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When stFuncionario.verbotoes is False, neither button is shown, so the form offers no
        ' way to save or cancel.
        cmdSalvar.Visible = stFuncionario.verbotoes
        cmdCancela.Visible = stFuncionario.verbotoes
        ' If loading fails, the form disposes itself before any binding, and
        ' stFuncionario.confirma is left untouched.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' These tables are read from the list form's dsTabelas, not from ds.
        With frmCadastroFuncionarios.dsTabelas
            FuncfuncaoBindingSource.DataSource = .Tables("func_funcao")
            FunctipoBindingSource.DataSource = .Tables("func_tipo")
            FuncstatusBindingSource.DataSource = .Tables("func_status")
            AsexoBindingSource.DataSource = .Tables("a_sexo")
            AecivilBindingSource.DataSource = .Tables("a_ecivil")
            FuncescolaridadeBindingSource.DataSource = .Tables("func_escolaridade")
        End With
        carrega_combo_tipo_logradouro(cmbTipoLogradouro)
        ' Only an "I" operation gets a row of defaults. Other operations use the row that the
        ' service returned.
        If stFuncionario.operacao = "I" Then
            iniciar_campos()
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the call throws or returns no tables, and shows the error in both cases.
    ''' The waiting indicator is closed on both paths.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ds.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = webservicelocal.frmFichaFuncionario_carregarficha(wc_wregcliente, stFuncionario.codigo)
            Else
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                ds = servico.frmFichaFuncionario_carregarficha(wc_wregcliente, stFuncionario.codigo)
            End If
            fechar_aguardando()
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The record binding is set only after the table count is checked.
            FunccadastroBindingSource.DataSource = ds.Tables("func_cadastro")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds a row and fills Rows(0). Each lookup code takes the first row of its lookup table.
    ''' Dates become DBNull, salario becomes 0, and text fields become empty strings.
    ''' </summary>
    Function iniciar_campos() As Boolean
        ds.Tables("func_cadastro").Rows.Add()
        With ds.Tables("func_cadastro").Rows(0)
            .Item("nome") = ""
            .Item("cod_funcao") = frmCadastroFuncionarios.dsTabelas.Tables("func_funcao").Rows(0).Item("codigo")
            .Item("cod_status") = frmCadastroFuncionarios.dsTabelas.Tables("func_status").Rows(0).Item("codigo")
            .Item("cod_tipo") = frmCadastroFuncionarios.dsTabelas.Tables("func_tipo").Rows(0).Item("codigo")
            .Item("cod_sexo") = frmCadastroFuncionarios.dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")
            .Item("cod_ecivil") = frmCadastroFuncionarios.dsTabelas.Tables("a_ecivil").Rows(0).Item("codigo")
            .Item("cod_escolaridade") = frmCadastroFuncionarios.dsTabelas.Tables("func_escolaridade").Rows(0).Item("codigo")
            .Item("salario") = 0
            .Item("nascimento") = DBNull.Value
            .Item("admissao") = DBNull.Value
            .Item("demissao") = DBNull.Value
            .Item("motivodemissao") = ""
            .Item("cpf") = ""
            .Item("rg_numero") = ""
            .Item("rg_data") = DBNull.Value
            .Item("carteiratrabalho") = ""
            .Item("pis") = ""
            .Item("nomepai") = ""
            .Item("nomemae") = ""
            .Item("naturalidade") = ""
            .Item("obs") = ""
            .Item("cep") = ""
            .Item("tipologradouro") = ""
            .Item("logradouro") = ""
            .Item("numero") = ""
            .Item("complemento") = ""
            .Item("bairro") = ""
            .Item("cidade") = ""
            .Item("estado") = ""
            .Item("email") = ""
            .Item("fones") = ""
        End With
        Return True
    End Function
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click

        ' EndEdit pushes pending control edits into the row, so consiste_campos and the copy both
        ' see them.
        FunccadastroBindingSource.EndEdit()
        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Pode salvar o cadastro ?", True) = False Then Exit Sub

        Dim tbSalvar As New DataTable("func_cadastro")
        ' The service receives a copy, and the list form's row is later filled from this same
        ' copy.
        tbSalvar = ds.Tables("func_cadastro").Copy

        ' Any exception sets wc to False, which leads to a generic connection message rather than
        ' the exception text.
        Dim wc As Boolean = True
        Dim tbres As New DataTable()

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbres = webservicelocal.frmFichaFuncionario_Salvar(wc_wregcliente, stFuncionario.codigo, tbSalvar)
            Catch ex As Exception
                wc = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)

                tbres = servico.frmFichaFuncionario_Salvar(wc_wregcliente, stFuncionario.codigo, tbSalvar)
            Catch ex As Exception
                wc = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wc = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports its outcome in row 0 as vf and mensagem. When vf is False, the form
        ' stays open with the edits intact.
        If tbres.Rows(0).Item("vf") = False Then
            erro_comum(tbres.Rows(0).Item("mensagem"))
        Else
            Dim _linha As Integer


            ' A codigo of 0 means a new record, so a row is appended to the list table. Otherwise
            ' the grid row found by wn_linhadev(GridView1) is updated.
            If stFuncionario.codigo = 0 Then
                frmCadastroFuncionarios.tbFuncionarios.Rows.Add()
                _linha = frmCadastroFuncionarios.tbFuncionarios.Rows.Count - 1
            Else
                _linha = wn_linhadev(frmCadastroFuncionarios.GridView1)
            End If
            With frmCadastroFuncionarios.tbFuncionarios.Rows(_linha)
                If stFuncionario.codigo = 0 Then
                    ' Only a new record takes the codigo assigned by the server.
                    .Item("codigo") = tbres.Rows(0).Item("codigo")
                End If

                ' Only these columns are mirrored into the list row, along with codigo for new
                ' records.
                .Item("nome") = tbSalvar.Rows(0).Item("nome")
                .Item("cod_funcao") = tbSalvar.Rows(0).Item("cod_funcao")
                .Item("cod_tipo") = tbSalvar.Rows(0).Item("cod_tipo")
                .Item("cod_status") = tbSalvar.Rows(0).Item("cod_status")
                .Item("admissao") = tbSalvar.Rows(0).Item("admissao")
                .Item("demissao") = tbSalvar.Rows(0).Item("demissao")
                .Item("carteiratrabalho") = tbSalvar.Rows(0).Item("carteiratrabalho")
            End With
            ' AcceptChanges leaves the list table with no pending row changes after it has been
            ' updated.
            frmCadastroFuncionarios.tbFuncionarios.AcceptChanges()
            stFuncionario.confirma = True
            Me.Dispose()
        End If


    End Sub
    ''' <summary>
    ''' Trims nome in place, so the copy that is saved carries the trimmed value. A blank name moves
    ''' focus to TextEdit1.
    ''' </summary>
    Function consiste_campos() As Boolean
        With ds.Tables("func_cadastro").Rows(0)
            .Item("nome") = Trim(.Item("nome"))
            If .Item("nome") = "" Then
                mensagem("Atenção!", "Informe o nome do funcionário.")
                TextEdit1.Focus()
                Return False
            End If
        End With
        Return True
    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing without saving leaves stFuncionario.confirma unset.
        If confirma("Sair", "Pode sair sem salvar o cadastro ?", True) = False Then Exit Sub
        Me.Dispose()
    End Sub
End Class
