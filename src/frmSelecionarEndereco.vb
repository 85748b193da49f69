''' <summary>
''' Lists the current customer's addresses and lets the user either pick one or send it to a print
''' center service. On load it fetches two tables, through the local service object or a SOAP client
''' depending on wc_tipoacesso, and binds them to the grid sources. If loading fails, the form
''' disposes itself. Confirming or double-clicking copies the selected row into the shared
''' stEnderecoLinha, sets stEndereco.confirma and closes. The print-center button closes the form
''' only when the service reply reports success, and cancel disposes it without setting
''' stEndereco.confirma.
''' </summary>
Public Class frmSelecionarEndereco

    ''' <summary>
    ''' Addresses of the current customer, ordered by padrao descending then chave; both selection
    ''' paths read the chosen row from here at the index wn_linhadev(GridView4) returns.
    ''' </summary>
    Dim tbEndereco As New DataTable
    ''' <summary>
    ''' Rows from a_endereco ordered by codigo, bound to AenderecoBindingSource; an empty result
    ''' makes the load fail.
    ''' </summary>
    Dim tbAendereco As New DataTable

    Private Sub frmSelecionarEndereco_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' For region code 2 the grid captions become postal code and province, and the address and
        ' state columns are resized.
        If stRegiao.codigo = 2 Then 'paraguai
            GridView4.Columns("cep").Caption = "Cod.Postal"
            GridView4.Columns("estado").Caption = "Província"
            GridView4.Columns("endereco").Width = 290
            GridView4.Columns("estado").Width = 75
        End If

        LabelControl1.Text = stCliente.nome

        ' A failed load has already shown its error, so the form just disposes; otherwise the
        ' print-center button appears only when stEndereco.centralimpressao is set.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            cmdCentral.Visible = stEndereco.centralimpressao
        End If

    End Sub
    ''' <summary>
    ''' Returns True only when both tables come back non-empty and are bound; an empty table or any
    ''' exception hides the wait indicator, shows an error and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbEndereco.Rows.Clear()
        tbAendereco.Rows.Clear()


        Try
            exibir_aguardando()

            ' Access type D calls webservicelocal directly; any other value uses the client from
            ' criar_obj_web(0), with the same two calls and arguments.
            If wc_tipoacesso = "D" Then

                tbEndereco = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "clientes_enderecos", "padrao desc,chave", "codcli", stCliente.codcli)
                tbAendereco = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "codigo", "")

            Else
                Dim wsw As New webSyteLio.ServiceSoapClient
                wsw = criar_obj_web(0)
                tbEndereco = wsw.carrega_cadastro_padrao_int(wc_wregcliente, "clientes_enderecos", "padrao desc,chave", "codcli", stCliente.codcli)
                tbAendereco = wsw.carrega_cadastro_padrao(wc_wregcliente, "a_endereco", "codigo", "")
            End If

            fechar_aguardando()
            ' Or evaluates both checks, and a customer with no addresses is treated as a load
            ' failure.
            If tb_Vazia(tbEndereco) Or tb_Vazia(tbAendereco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AenderecoBindingSource.DataSource = tbAendereco

            ClientesenderecosBindingSource.DataSource = tbEndereco


            Return True


        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not linha_valida(GridView4) Then Exit Sub

        If selecionar_endereco() Then Me.Dispose()

    End Sub

    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        If Not linha_valida(GridView4) Then Exit Sub

        If selecionar_endereco() Then Me.Dispose()

    End Sub
    ''' <summary>
    ''' NewRow gives a row with tbEndereco's columns that is not added to the table; it is kept in
    ''' the shared stEnderecoLinha. This always returns True, so both callers always close the form.
    ''' </summary>
    Function selecionar_endereco() As Boolean

        stEnderecoLinha = tbEndereco.NewRow

        stEnderecoLinha.BeginEdit()

        With tbEndereco.Rows(wn_linhadev(GridView4))
            stEnderecoLinha("codtipoendereco") = .Item("codtipoendereco")
            stEnderecoLinha("estado") = .Item("estado")
            stEnderecoLinha("tipologradouro") = .Item("tipologradouro")
            stEnderecoLinha("cep") = .Item("cep")
            stEnderecoLinha("logradouro") = .Item("logradouro")
            stEnderecoLinha("numero") = .Item("numero")
            stEnderecoLinha("complemento") = .Item("complemento")
            stEnderecoLinha("bairro") = .Item("bairro")
            stEnderecoLinha("cidade") = .Item("cidade")
            ' endereco is rebuilt from its parts: tipologradouro "Rua", logradouro "A", numero
            ' "10" and an empty complemento give "Rua A 10", with the outer Trim dropping the
            ' trailing space.
            stEnderecoLinha("endereco") = Trim(Trim(.Item("tipologradouro").ToString()) & " " & Trim(.Item("logradouro").ToString()) & " " & Trim(.Item("numero").ToString()) & " " & Trim(.Item("complemento").ToString()))
            stEnderecoLinha("padrao") = .Item("padrao")
        End With

        stEnderecoLinha.EndEdit()

        stEndereco.confirma = True

        Return True


    End Function

    ''' <summary>
    ''' Sends the selected address as a one-row "envio" table to CadastrarCentralImpressao,
    ''' composing endereco the same way as selecionar_endereco.
    ''' </summary>
    Private Sub cmdCentral_Click(sender As Object, e As EventArgs) Handles cmdCentral.Click
        If Not linha_valida(GridView4) Then Exit Sub

        'gerar registro para enviar para central:
        Dim wreg_tb As DataTable
        Dim wsw As webSyteLio.ServiceSoapClient


        wreg_tb = New DataTable("envio")

        wreg_tb.Columns.Add("nome", Type.GetType("System.String"))
        wreg_tb.Columns.Add("endereco", Type.GetType("System.String"))
        wreg_tb.Columns.Add("bairro", Type.GetType("System.String"))
        wreg_tb.Columns.Add("cidade", Type.GetType("System.String"))
        wreg_tb.Columns.Add("estado", Type.GetType("System.String"))
        wreg_tb.Columns.Add("cep", Type.GetType("System.String"))

        With tbEndereco.Rows(wn_linhadev(GridView4))
            If Not IsDBNull(.Item("endereco")) Then

                ' The row is added only when the stored endereco is neither null nor empty;
                ' otherwise the table is sent with no rows.
                If .Item("endereco") <> "" Then

                    wreg_tb.Rows.Add()
                    wreg_tb.Rows(0).Item("nome") = LabelControl1.Text
                    wreg_tb.Rows(0).Item("endereco") = Trim(Trim(.Item("tipologradouro").ToString()) & " " & Trim(.Item("logradouro").ToString()) & " " & Trim(.Item("numero").ToString()) & " " & Trim(.Item("complemento").ToString()))
                    wreg_tb.Rows(0).Item("bairro") = .Item("bairro")
                    wreg_tb.Rows(0).Item("cidade") = .Item("cidade")
                    wreg_tb.Rows(0).Item("estado") = .Item("estado")
                    wreg_tb.Rows(0).Item("cep") = .Item("cep")

                End If
            End If
        End With

        ' Marks the added row as unchanged before the table is sent.
        wreg_tb.AcceptChanges()

        Dim vf As Boolean
        vf = True

        Dim wsreg_tb As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                wsreg_tb = webservicelocal.CadastrarCentralImpressao(wc_wregcliente, wreg_tb)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()

                wsw = New webSyteLio.ServiceSoapClient

                wsw = criar_obj_web(0)

                wsreg_tb = wsw.CadastrarCentralImpressao(wc_wregcliente, wreg_tb)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If


        ' vf is False only when the service call threw; a reply that did arrive is judged by the
        ' vf field of its first row, and its mensagem is shown on failure.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        Else

            If wsreg_tb.Rows(0).Item("vf") = False Then
                erro_comum(wsreg_tb.Rows(0).Item("mensagem"))
            Else

                Me.Dispose()
            End If

        End If


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
