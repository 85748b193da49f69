''' <summary>
''' Asks whether to save a copy of a proposal and, if the user agrees, has the server duplicate it.
''' Input comes from the shared stDuplica structure: tiporamo picks which item tables are sent, and
''' chaveproposta identifies the source proposal. Results return through the same structure:
''' confirma is False on decline, and on success confirma is True and chavepropostagerada is filled,
''' so the caller reads these after the form closes. Both buttons dispose the form, but a connection
''' or server failure shows a message and leaves it open.
''' </summary>
Public Class frmDuplicaIdentica

    ''' <summary>
    ''' Focus goes to the declining button when the form appears, so pressing Enter refuses the copy
    ''' by default.
    ''' </summary>
    Private Sub frmDuplicaIdentica_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SimpleButton2.Focus()
    End Sub

    Private Sub frmDuplicaIdentica_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = "Deseja salvar uma cópia desta proposta ?"
        LabelControl2.Text = "Salvar Cópia"
    End Sub

    ''' <summary>
    ''' Declining sets confirma to False before disposing, so the caller sees an explicit refusal.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        stDuplica.confirma = False
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Builds a one-column list of item table names for the branch in stDuplica.tiporamo, which
        ' is sent to the server with the proposal key. For example, tiporamo 2 yields three rows:
        ' seg_itenslocal, seg_itenscobertura and seg_itensclausula.
        Dim tabelas As New DataTable("tabelas")
        tabelas.Columns.Add("nome", GetType(String))

        ' Each case adds an empty row first and then fills its nome column through the last index,
        ' Rows.Count - 1. Every case except 7 includes seg_itenscobertura and seg_itensclausula. A
        ' tiporamo outside 1 to 8 leaves the list empty, but the request is still sent.
        Select Case stDuplica.tiporamo
            Case 1 ' AUTO
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensauto"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscondutor"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensperfil"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensacessorios"
            Case 2 ' LOCAL
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenslocal"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
            Case 3 ' EMPRESARIAL
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensdescricao"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
            Case 4 ' SAUDE
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenspessoas"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensdependente"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensbeneficiario"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensmovimento"
            Case 5 ' FIANÇA
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensaluguel"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenslocador"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenslocatario"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensimobiliaria"
            Case 6 ' VIAGEM
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensviagem"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensacompanhante"
            Case 7 ' CONSÓRCIO
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensconsorcio"
            Case 8 ' PREVIDENCIA
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensprevidencia"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tabelas.Rows.Add()
                tabelas.Rows(tabelas.Rows.Count - 1)("nome") = "seg_itensclausula"
        End Select


        ' wsok turns False if either call path throws. wtabela starts as an empty table and is
        ' replaced by the server's response.
        Dim wsok As Boolean = True
        Dim wtabela As New DataTable

        ' When wc_tipoacesso is "D", the webservicelocal object is called directly. Otherwise a
        ' SOAP client from criar_obj_web(0) makes the same call with the same five arguments.
        If wc_tipoacesso = "D" Then
            Try
                ' fechar_aguardando runs in Finally, so the waiting indicator opened here closes
                ' even when the call throws.
                exibir_aguardando()
                wtabela = webservicelocal.dsSeguros_DuplicaPropostaIdentica(wc_wregcliente, stDuplica.chaveproposta, stDuplica.tiporamo, tabelas, stUsuario.codigo)
            Catch ex As Exception
                wsok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wtabela = ws.dsSeguros_DuplicaPropostaIdentica(wc_wregcliente, stDuplica.chaveproposta, stDuplica.tiporamo, tabelas, stUsuario.codigo)
            Catch ex As Exception
                wsok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception is reported as a server connection failure; the form stays open and
        ' confirma keeps its previous value.
        If wsok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the response carries the outcome: vf False means the server refused,
        ' and its mensagem text is passed to erro_comum.
        If wtabela.Rows(0)("vf") = False Then
            erro_comum(wtabela.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' On success the new proposal's codigo is stored as chavepropostagerada before confirma is
        ' set True, so both are in place when the form is disposed.
        stDuplica.chavepropostagerada = wtabela.Rows(0)("codigo")
        stDuplica.confirma = True

        Me.Dispose()

    End Sub
End Class
