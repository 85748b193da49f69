''' <summary>
''' Shows the bank details of the producer identified by stVar.codigo, read as one row from a web
''' service. On load it fills the form through carrega_dataset, and it disposes the form when that
''' returns False.
''' </summary>
Public Class frmComissoesProdutorDadosBancarios

    Private tbBanco As New DataTable

    Private Sub frmComissoesProdutorDadosBancarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A False result means an error message has already been shown, so the form is disposed
        ' instead of being displayed empty.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If


    End Sub

    Public Function carrega_dataset()

        tbBanco.Rows.Clear()

        Try

            exibir_aguardando()

            ' The access type decides which service answers: the local webservice object or a SOAP
            ' client.
            If wc_tipoacesso = "D" Then

                Me.tbBanco = webservicelocal.frmComissoesProdutorExibirDadosBancarios(wc_wregcliente, stVar.codigo)

            Else

                Dim wbs As New webSyteLio.ServiceSoapClient
                ' The freshly constructed client is replaced by the one returned from
                ' criar_obj_web(0).
                wbs = criar_obj_web(0)

                Me.tbBanco = wbs.frmComissoesProdutorExibirDadosBancarios(wc_wregcliente, stVar.codigo)

            End If

            fechar_aguardando()

            If tb_Vazia(Me.tbBanco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            If Me.tbBanco.Rows.Count = 0 Then
                erro_comum("Produtor não encontrado.")
                carrega_dataset = False
                Exit Function
            End If

            With Me.tbBanco.Rows(0)

                ' A pessoa value starting with "F" shows the CPF frame; any other value shows the
                ' CNPJ frame.
                If Mid(.Item("pessoa"), 1, 1) = "F" Then

                    Me.fraCPF1.Visible = True
                    Me.fraCNPJ1.Visible = False

                Else

                    Me.fraCPF1.Visible = False
                    Me.fraCNPJ1.Visible = True

                End If

                Me.LabelControl1.Text = .Item("favorecido")
                Me.LabelControl2.Text = .Item("pessoa")
                ' Both labels get the same cpfcnpj value, since only the visible frame is seen.
                Me.LabelControl3.Text = .Item("cpfcnpj")
                Me.LabelControl4.Text = .Item("cpfcnpj")
                Me.LabelControl5.Text = .Item("banco")
                Me.LabelControl6.Text = .Item("agencia")
                Me.LabelControl7.Text = .Item("conta")

            End With

            carrega_dataset = True

        Catch ex As Exception

            ' Any exception is reported with its message, and the function returns False.
            erro_comum(ex.Message)
            carrega_dataset = False

        End Try


    End Function


End Class
