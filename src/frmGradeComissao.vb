' Edits the commission (comissao) for parcel numbers 1 through 120 of the grade identified by
' stConfiguraComissao.codigo. On load, carrega_dataset fetches the saved rows, either from
' webservicelocal when wc_tipoacesso is "D" or otherwise through a SOAP client.
' criar_parcelas_1_a_120 then builds the full 120-row grid and lays the saved values over it.
' Saving runs consiste_campos, sends the whole grid table by the same access path, and closes the
' form only when the reply reports success.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmGradeComissao
    ''' <summary>
    ''' Grid source with one row per parcel from 1 to 120, rebuilt by criar_parcelas_1_a_120 and
    ''' sent whole on save.
    ''' </summary>
    Private tbComissao As New DataTable("comissao")
    ''' <summary>
    ''' carrega_dataset replaces this object instead of filling it, so its columns come from the
    ''' service reply.
    ''' </summary>
    Private tbComissaoCadastrada As New DataTable
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Public Sub New()

        ' Essa chamada é necessária para o designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding this class style disables the window's close button, so the form closes only
            ' through navSair or a successful save.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmGradeComissao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On a failed load, carrega_dataset has already shown the error, so the form is disposed
        ' before any grid is built.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If


        criar_parcelas_1_a_120()

    End Sub
    Public Function criar_parcelas_1_a_120() As Boolean
        Dim i As Integer
        If tbComissao.Columns.Count <> 0 Then
            tbComissao.Columns.Clear()
        End If

        tbComissao.Columns.Add("nparcela", GetType(Integer))
        tbComissao.Columns.Add("comissao", GetType(Single))

        ' Every parcel starts at 0, so a parcel with no saved row shows zero commission.
        For i = 1 To 120
            tbComissao.Rows.Add()
            tbComissao.Rows(i - 1)("nparcela") = i
            tbComissao.Rows(i - 1)("comissao") = 0
        Next

        tbComissao.AcceptChanges()

        Dim k As Integer, linha As DataRow

        ' Each grid row scans all saved rows: a saved row with nparcela 3 and comissao 2.5 sets
        ' grid row index 2 to 2.5. Saved numbers outside 1 to 120 match nothing and are not shown,
        ' and if a number is saved twice, the later row wins.
        For k = 0 To tbComissao.Rows.Count - 1

            linha = tbComissao.Rows(k)


            For i = 0 To tbComissaoCadastrada.Rows.Count - 1

                'Verificar se os numeros menores que 120 jã existem na tbComissãoCadastrada
                If linha("nparcela") = tbComissaoCadastrada.Rows(i)("nparcela") Then
                    linha("comissao") = tbComissaoCadastrada.Rows(i)("comissao")
                End If
            Next
            linha = Nothing

        Next


        ' Marks the loaded values as unchanged, so that only user edits count as modifications.
        tbComissao.AcceptChanges()

        GradecomissaoBindingSource.DataSource = tbComissao

        Return True
    End Function
    Public Function carrega_dataset()
        tbComissaoCadastrada.Rows.Clear()
        Try
            'Aqui pegamos códigos e descrição da tabela 

            exibir_aguardando()
            ' Both branches call the same method with the same arguments; only the "D" access type
            ' uses webservicelocal, and any other value uses the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbComissaoCadastrada = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "grade_comissao", "nparcela", "cod_grade", stConfiguraComissao.codigo)
            Else
                Dim servico As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                tbComissaoCadastrada = servico.carrega_cadastro_padrao_int(wc_wregcliente, "grade_comissao", "nparcela", "cod_grade", stConfiguraComissao.codigo)

            End If
            fechar_aguardando()

            ' tb_Vazia flags only a failed load (no columns): a grade with no saved rows still opens.
            If tb_Vazia(tbComissaoCadastrada) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                carrega_dataset = False
                Exit Function
            End If

            carrega_dataset = True

        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try


    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        'Salvar
        GradecomissaoBindingSource.EndEdit()  'encerrar qq edição ativada em algumas colunas, pois dependendo de como foi
        '                    feita e a importância da mesma, pode nao ser armazenada em dataset

        If Not consiste_campos() Then
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma configuração da grade ?", True) Then
            Exit Sub
        End If

        ' Any exception from either path sets this flag, which leads to the single connection
        ' message below; the exception text itself is not shown.
        Dim vs_ok As Boolean = True
        Dim tbMensagem As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbMensagem = webservicelocal.frmGradeComissao_Manutencao(wc_wregcliente, stConfiguraComissao.codigo, tbComissao)
            Catch ex As Exception
                vs_ok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim servico As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                tbMensagem = servico.frmGradeComissao_Manutencao(wc_wregcliente, stConfiguraComissao.codigo, tbComissao)

            Catch ex As Exception
                vs_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vs_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the vf success flag and a mensagem. On failure that
        ' message is shown and the form stays open for correction.
        If tbMensagem.Rows(0).Item("vf") = False Then
            erro_comum(tbMensagem.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        'Fechar form - caso não consisti erro ou impeditivo
        Me.Dispose()

    End Sub
    Public Function consiste_campos() As Boolean
        Dim k As Integer, linha As DataRow

        ' Blank commissions become 0 during the scan. The scan stops at the first negative value
        ' and names its parcel, though blanks in earlier rows have already been set to 0.
        For k = 0 To tbComissao.Rows.Count - 1

            linha = tbComissao.Rows(k)

            If IsDBNull(linha("comissao")) Then
                linha("comissao") = 0
            Else
                'Comissao inválida
                If linha("comissao") < 0 Then

                    mensagem("Atenção!", "Comissão inválida para parcela " & linha("nparcela") & ".")
                    Return False

                End If


            End If

            linha = Nothing
        Next

        ' All rows are marked unchanged before the table is sent.
        tbComissao.AcceptChanges()

        Return True

    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving, so edits in tbComissao are discarded.
        Me.Dispose()
    End Sub

End Class
