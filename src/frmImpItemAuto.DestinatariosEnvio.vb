' Builds a recipient list from filter choices, lets the user mark rows, and then sends the marked
' addresses to a print-center service or produces printed letters from them. carrega_destinatarios
' reads the checked filters, calls frmImpItemAuto_carregar (through webservicelocal when
' wc_tipoacesso is "D", otherwise through a SOAP client from criar_obj_web(0)), stores the result
' in tbMala and fills derived columns. tbMala is the state shared by every later step: the mark
' and unmark handlers set its "ok" column, and the counting, sending and letter methods read it.
' inicializa_combos sets the filter defaults and reads the first row of several dsTabelas tables,
' so those tables must already be loaded and non-empty. The CheckedChanged handlers keep each
' filter editor enabled only while its checkbox is on.
Imports SyteLio.webSyteLio
Partial Public Class frmImpItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the server returns a table that tb_Vazia accepts and the derived
    ''' columns are filled. It returns False after a validation message, an empty result or any
    ''' exception. Each filter whose checkbox is off keeps its default of 0 or "", and those
    ''' defaults are still sent to the service.
    ''' </summary>
    Public Function carrega_destinatarios() As Boolean
        Dim wc_tipo As Integer = 0
        Dim wc_seguradora As Integer = 0
        Dim wc_produtor As Integer = 0
        Dim wc_status As Integer = 0
        Dim wc_pessoa As Integer = 0
        Dim wc_mes As Integer = 0
        Dim wc_rastreador As Integer = 0
        Dim wc_modelo As String = ""
        Dim wc_ano As Integer = 0
        Dim wc_anomod As Integer = 0
        Dim wc_statusc As Integer = 0
        ' Set by any of the filter checkboxes below and tested once all of them have been read.
        ' rEnderecoCadastrado and rApenasSemEmail are sent to the service but do not count as
        ' filters.
        Dim wl_filtro As Boolean = False
        If rTipo.Checked = True Then
            ' EditValue is assigned to an Integer through implicit conversion. A non-numeric
            ' lookup value would throw here, before the Try block.
            wc_tipo = cTipo.EditValue
            wl_filtro = True
        End If
        If rStatusCliente.Checked = True Then
            wc_statusc = cStatusCliente.EditValue
            wl_filtro = True
        End If
        If rSeguradora.Checked = True Then
            wc_seguradora = cSeguradora.EditValue
            wl_filtro = True
        End If
        If rProdutor.Checked = True Then
            wc_produtor = cProdutor.EditValue
            wl_filtro = True
        End If
        If rStatus.Checked = True Then
            wc_status = cStatus.EditValue
            wl_filtro = True
        End If
        If rPessoa.Checked = True Then
            wc_pessoa = cPessoa.EditValue
            wl_filtro = True
        End If
        If rMes.Checked = True Then
            wc_mes = cMes.EditValue
            wl_filtro = True
        End If
        If rRastreador.Checked = True Then
            wc_rastreador = cRastreador.EditValue
            wl_filtro = True
        End If
        If rModelo.Checked = True Then
            ' The model text is trimmed, so a value of only spaces is rejected. Returning here
            ' leaves tbMala and the grid unchanged.
            wc_modelo = Trim(cModelo.Text)
            wl_filtro = True
            If wc_modelo = "" Then
                mensagem("Atenção!", "Informe parte da descriçao do modelo.")
                Return False
            End If
        End If
        If rAnoFabricacao.Checked = True Then
            ' The spin value is converted to Integer. inicializa_combos sets it to 0, so checking
            ' the box without entering a year is rejected.
            wc_ano = Convert.ToInt32(cAnoFabricacao.Value)
            wl_filtro = True
            If wc_ano = 0 Then
                mensagem("Atenção!", "Informe o ano de fabricação.")
                Return False
            End If
        End If
        If rAnoModelo.Checked = True Then
            wc_anomod = Convert.ToInt32(cAnoModelo.Value)
            wl_filtro = True
            If wc_anomod = 0 Then
                mensagem("Atenção!", "Informe o ano do modelo.")
                Return False
            End If
        End If
        ' Validity and issue filters are sent as 1/0 flags. Their four dates are always sent,
        ' whether or not the flag is on.
        Dim wc_vigencia As Integer = 0
        If rVigencia.Checked = True Then
            wc_vigencia = 1
            wl_filtro = True
        End If
        Dim wc_emissao As Integer = 0
        If rEmissao.Checked = True Then
            wc_emissao = 1
            wl_filtro = True
        End If
        ' Checks run in order, so the first failing one decides the message. For example, checking
        ' only rModelo with empty text shows the model message, not this one.
        If wl_filtro = False Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        End If

        ' Plate endings for the licensing-month filter. The table is always sent with its three
        ' columns, even when the month filter is off and it has no rows.
        Dim wc_placas As New DataTable("placas")
        Dim i As Integer
        wc_placas.Columns.Add("finalplaca", GetType(String))
        wc_placas.Columns.Add("automovel", GetType(Integer))
        wc_placas.Columns.Add("caminhao", GetType(Integer))
        If wc_mes <> 0 Then
            For i = 0 To dsTabelas.Tables("a_licenciamentomeses").Rows.Count - 1
                With dsTabelas.Tables("a_licenciamentomeses").Rows(i)
                    ' Each a_licenciamentomeses row is classified against the chosen month. If
                    ' both months match, it gets automovel 1 and caminhao 2; if only mesveiculo
                    ' matches, 1 and 0; if only mescaminhao matches, 0 and 2; if neither matches,
                    ' the row is skipped. Example with month 3: mesveiculo 3 and mescaminhao 5
                    ' gives (finalplaca, 1, 0).
                    If .Item("mesveiculo") = wc_mes And .Item("mescaminhao") = wc_mes Then
                        wc_placas.Rows.Add()
                        wc_placas.Rows(wc_placas.Rows.Count - 1)("finalplaca") = .Item("finalplaca")
                        wc_placas.Rows(wc_placas.Rows.Count - 1)("automovel") = 1
                        wc_placas.Rows(wc_placas.Rows.Count - 1)("caminhao") = 2
                    Else
                        If .Item("mesveiculo") = wc_mes Then
                            wc_placas.Rows.Add()
                            wc_placas.Rows(wc_placas.Rows.Count - 1)("finalplaca") = .Item("finalplaca")
                            wc_placas.Rows(wc_placas.Rows.Count - 1)("automovel") = 1
                            wc_placas.Rows(wc_placas.Rows.Count - 1)("caminhao") = 0
                        Else
                            If .Item("mescaminhao") = wc_mes Then
                                wc_placas.Rows.Add()
                                wc_placas.Rows(wc_placas.Rows.Count - 1)("finalplaca") = .Item("finalplaca")
                                wc_placas.Rows(wc_placas.Rows.Count - 1)("automovel") = 0
                                wc_placas.Rows(wc_placas.Rows.Count - 1)("caminhao") = 2
                            End If
                        End If
                    End If
                End With
            Next
            ' When no plate ending matches the month, a single row "X", 0, 0 is added, so the
            ' table sent with an active month filter is never empty.
            If wc_placas.Rows.Count = 0 Then
                wc_placas.Rows.Add()
                wc_placas.Rows(0)("finalplaca") = "X"
                wc_placas.Rows(wc_placas.Rows.Count - 1)("automovel") = 0
                wc_placas.Rows(wc_placas.Rows.Count - 1)("caminhao") = 0
            End If
        End If
        ' The current rows are cleared before the call. If the call throws, tbMala stays as this
        ' emptied table.
        tbMala.Rows.Clear()
        Dim wc_datavigini As Date = data12(dtInicioVig.DateTime)
        Dim wc_datavigfin As Date = data12(dtFinalVig.DateTime)
        Dim wc_datainiemis As Date = data12(dtInicioEmissao.DateTime)
        Dim wc_datafimemis As Date = data12(dtFinalEmissao.DateTime)
        Try
            exibir_aguardando()
            ' Both branches pass the same twenty arguments in the same order. A new filter has to
            ' be added to both calls.
            If wc_tipoacesso = "D" Then
                tbMala = webservicelocal.frmImpItemAuto_carregar(wc_wregcliente,
                                                                 wc_tipo,
                                                                 wc_seguradora,
                                                                 wc_produtor, wc_status, wc_pessoa, rEnderecoCadastrado.Checked, wc_rastreador,
                                                                 wc_placas, wc_modelo, wc_ano, wc_anomod, wc_statusc,
                                                                 rApenasSemEmail.Checked, wc_vigencia, wc_datavigini, wc_datavigfin, wc_emissao, wc_datainiemis, wc_datafimemis)
            Else
                Dim wl_servico As New ServiceSoapClient
                wl_servico = criar_obj_web(0)
                tbMala = wl_servico.frmImpItemAuto_carregar(wc_wregcliente,
                                                                 wc_tipo,
                                                                 wc_seguradora,
                                                                 wc_produtor, wc_status, wc_pessoa, rEnderecoCadastrado.Checked, wc_rastreador,
                                                                 wc_placas, wc_modelo, wc_ano, wc_anomod, wc_statusc,
                                                                 rApenasSemEmail.Checked, wc_vigencia, wc_datavigini, wc_datavigfin, wc_emissao, wc_datainiemis, wc_datafimemis)
            End If
            ' The wait indicator is closed on the success path here and in the Catch block on
            ' failure, so both paths close it.
            fechar_aguardando()
            ' A table that tb_Vazia flags is reported as a server load failure. tbMala still holds
            ' that table afterwards.
            If tb_Vazia(tbMala) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The grid is bound before the loop, so the derived values written below go into the
            ' rows it displays.
            MailitemautoBindingSource.DataSource = tbMala
            Dim aaa As String = ""
            Dim bbb As String = ""
            Dim vff As String = ""
            For i = 0 To tbMala.Rows.Count - 1
                With tbMala.Rows(i)
                    ' codpessoa 1 takes the cpf column and any other value takes cnpj. Both go
                    ' through stValido into the single cpfcnpj column.
                    If .Item("codpessoa") = 1 Then
                        .Item("cpfcnpj") = stValido(.Item("cpf"))
                    Else
                        .Item("cpfcnpj") = stValido(.Item("cnpj"))
                    End If
                    aaa = ""
                    bbb = ""
                    vff = ""
                    ' The DBNull checks run before Trim. Years combine as follows: both present
                    ' gives "2015/2016", only the manufacture year gives "2015", only the model
                    ' year gives "2016", and neither gives "".
                    If IsDBNull(.Item("anofab")) = False Then
                        aaa = Trim(.Item("anofab"))
                    End If
                    If IsDBNull(.Item("anomod")) = False Then
                        bbb = Trim(.Item("anomod"))
                    End If
                    If aaa <> "" And bbb <> "" Then
                        vff = aaa & "/" & bbb
                    Else
                        If aaa <> "" Then
                            vff = aaa
                        Else
                            If bbb <> "" Then
                                vff = bbb
                            End If
                        End If
                    End If
                    .Item("anofabmod") = vff
                End With
            Next
            ' Commits the derived-column edits so the rows carry no pending changes from this
            ' post-processing.
            tbMala.AcceptChanges()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Resets every filter to its default and always returns True. Each lookup gets the first row's
    ''' code from its dsTabelas table, so an empty table there makes Rows(0) throw.
    ''' </summary>
    Public Function inicializa_combos() As Boolean
        rEnderecoCadastrado.Checked = True
        ' CheckedChanged fires only when the value actually changes, so each Enabled is also set
        ' explicitly to keep the editor in step when the checkbox was already in that state.
        rTipo.Checked = False
        cTipo.Enabled = False
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0).Item("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0).Item("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")
        ' Status is the only filter left on, so carrega_destinatarios passes its "at least one
        ' filter" check right after this reset.
        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0).Item("codigo")

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        rMes.Checked = False
        cMes.Enabled = False
        cMes.EditValue = dsTabelas.Tables("a_meses").Rows(0).Item("codigo")

        rRastreador.Checked = False
        cRastreador.Enabled = False
        cRastreador.EditValue = dsTabelas.Tables("a_rastreador").Rows(0).Item("codigo")

        rModelo.Checked = False
        cModelo.Enabled = False
        cModelo.Text = ""
        rAnoFabricacao.Checked = False
        cAnoFabricacao.Enabled = False
        cAnoFabricacao.Value = 0
        rAnoModelo.Checked = False
        cAnoModelo.Enabled = False
        cAnoModelo.Value = 0
        rApenasSemEmail.Checked = False
        rVigencia.Checked = False
        dtInicioVig.DateTime = Today
        ' The validity range defaults to today through fifteen days after today. Its editors stay
        ' disabled until rVigencia is checked.
        dtFinalVig.DateTime = Today.AddDays(15)
        dtInicioVig.Enabled = False
        dtFinalVig.Enabled = False
        rEmissao.Checked = False
        ' The issue range comes from primeiro_dia and ultimo_dia applied to today, and its editors
        ' are disabled until rEmissao is checked.
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False
        dtFinalEmissao.Enabled = False
        Return True
    End Function
    ''' <summary>
    ''' Sets the lookup's Enabled to match wl_val and always returns True. The model and year
    ''' editors are not LookUpEdit, so their handlers assign Enabled directly.
    ''' </summary>
    Public Function habilita_desabilita_check(wl_val As Boolean, cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val = True Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If
        Return True
    End Function
    Private Sub rTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rTipo.CheckedChanged
        habilita_desabilita_check(rTipo.Checked, cTipo)
    End Sub

    Private Sub rStatusCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rStatusCliente.CheckedChanged
        habilita_desabilita_check(rStatusCliente.Checked, cStatusCliente)
    End Sub

    Private Sub rStatus_CheckedChanged_1(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub


    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs)
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub

    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    Private Sub rMes_CheckedChanged(sender As Object, e As EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)

    End Sub

    Private Sub rRastreador_CheckedChanged(sender As Object, e As EventArgs) Handles rRastreador.CheckedChanged
        habilita_desabilita_check(rRastreador.Checked, cRastreador)
    End Sub

    Private Sub rModelo_CheckedChanged(sender As Object, e As EventArgs) Handles rModelo.CheckedChanged
        cModelo.Enabled = rModelo.Checked
    End Sub

    Private Sub rAnoFabricacao_CheckedChanged(sender As Object, e As EventArgs) Handles rAnoFabricacao.CheckedChanged
        cAnoFabricacao.Enabled = rAnoFabricacao.Checked
    End Sub

    Private Sub rAnoModelo_CheckedChanged(sender As Object, e As EventArgs) Handles rAnoModelo.CheckedChanged
        cAnoModelo.Enabled = rAnoModelo.Checked
    End Sub

    ''' <summary>
    ''' Both validity dates are enabled or disabled together, matching what carrega_destinatarios
    ''' sends when rVigencia is on.
    ''' </summary>
    Private Sub rVigencia_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia.CheckedChanged
        If rVigencia.Checked = True Then
            dtInicioVig.Enabled = True
            dtFinalVig.Enabled = True
        Else
            dtInicioVig.Enabled = False
            dtFinalVig.Enabled = False
        End If
    End Sub

    Private Sub rEmissao_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao.CheckedChanged
        If rEmissao.Checked = True Then
            dtInicioEmissao.Enabled = True
            dtFinalEmissao.Enabled = True
        Else
            dtInicioEmissao.Enabled = False
            dtFinalEmissao.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Counts the marked rows that have an address, asks for confirmation showing that count,
    ''' copies those rows into a six-column table and sends it to CadastrarCentralImpressao.
    ''' Example: three such rows give the prompt "Confirma envio de 3 endereço(s)…".
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim wc_reg As Integer = 0
        wc_reg = verifica_marcados_envio()
        If wc_reg = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de Impressão. O cliente deve ter endereço cadastrado para que o envio seja feito.")
            Exit Sub
        End If
        If confirma("Envio Central", "Confirma envio de " & wc_reg & " endereço(s) para a Central de Impressão ?", True) = False Then
            Exit Sub
        End If
        Dim tbEnvio As New DataTable("envio")
        Dim ok As Boolean = True
        tbEnvio.Columns.Add("nome", GetType(String))
        tbEnvio.Columns.Add("endereco", GetType(String))
        tbEnvio.Columns.Add("bairro", GetType(String))
        tbEnvio.Columns.Add("cidade", GetType(String))
        tbEnvio.Columns.Add("estado", GetType(String))
        tbEnvio.Columns.Add("cep", GetType(String))
        ' popular_tabela_envio uses the same conditions as verifica_marcados_envio, so the number
        ' of rows sent equals the count the user confirmed. The two must change together.
        popular_tabela_envio(tbEnvio)
        tbEnvio.AcceptChanges()
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)
            Catch ex As Exception
                ' The exception message is discarded, and every failure of the call is reported
                ' with the same connection message below.
                ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wdata_SF As New ServiceSoapClient
                wdata_SF = criar_obj_web(0)
                tbRetorno = wdata_SF.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The outcome is read from the first row of the returned table: a false "vf" shows its
            ' "mensagem" as an error, anything else shows success.
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Else
                mensagem("Atencão!", "Endereços cadastrados na Central de Impressão.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Appends one row to the caller's table for each tbMala row that is marked and has a non-null,
    ''' non-empty address. It does not clear tbEnvio first, and it always returns True. The target
    ''' table must already have the columns nome, endereco, bairro, cidade, estado and cep.
    ''' </summary>
    Public Function popular_tabela_envio(tbEnvio As DataTable) As Boolean
        Dim i As Integer
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                If .Item("ok") = True Then
                    If IsDBNull(.Item("endereco")) = False Then
                        If .Item("endereco") <> "" Then
                            tbEnvio.Rows.Add()
                            With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                                .Item("nome") = tbMala.Rows(i).Item("nome")
                                .Item("endereco") = tbMala.Rows(i).Item("endereco")
                                .Item("bairro") = tbMala.Rows(i).Item("bairro")
                                .Item("cidade") = tbMala.Rows(i).Item("cidade")
                                .Item("estado") = tbMala.Rows(i).Item("estado")
                                .Item("cep") = tbMala.Rows(i).Item("cep")
                            End With
                        End If
                    End If
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Counts marked rows with a usable address. Example: five marked rows, two of them with a null
    ''' or blank endereco, gives 3.
    ''' </summary>
    Public Function verifica_marcados_envio() As Integer
        Dim i As Integer
        Dim wc_reg As Integer = 0
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                If .Item("ok") = True Then
                    If IsDBNull(.Item("endereco")) = False Then
                        If .Item("endereco") <> "" Then
                            wc_reg = wc_reg + 1
                        End If
                    End If
                End If
            End With
        Next
        Return wc_reg
    End Function
    ''' <summary>
    ''' Counts every marked row regardless of address, so letters can be requested for rows that the
    ''' print-center send would skip.
    ''' </summary>
    Public Function verifica_marcados_carta() As Integer
        Dim i As Integer
        Dim wc_reg As Integer = 0
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                If .Item("ok") = True Then
                    wc_reg = wc_reg + 1
                End If
            End With
        Next
        Return wc_reg
    End Function
    ''' <summary>
    ''' Marks only rows with a non-null, non-empty address. Rows without one keep whatever "ok"
    ''' value they already had.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim i As Integer
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                If IsDBNull(.Item("endereco")) = False Then
                    If .Item("endereco") <> "" Then
                        .Item("ok") = True
                    End If
                End If
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears the mark on every row. AcceptChanges leaves no pending edits afterwards.
    ''' </summary>
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim i As Integer
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                .Item("ok") = False
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Requires at least one marked row, then resets the mail settings and selected fields and
    ''' opens the sender/text dialog modally. The letters are generated only if stMail.confirma is
    ''' True when the dialog closes. It is set to False beforehand, so closing the dialog without
    ''' confirming stops here.
    ''' </summary>
    Private Sub navCarta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarta.LinkClicked
        Dim wc_reg As Integer = 0
        wc_reg = verifica_marcados_carta()
        If wc_reg = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para Impressão.")
            Exit Sub
        Else
            stMail.confirma = False
            stMail.cod_localseleciona = 4
            stMail.exibirassinatura = True
            stMail.exibircabecalho = True
            DsMail.campos_selecionados.Rows.Clear()
            My.Forms.frmMailRemetenteTexto.ShowDialog()
            If stMail.confirma = False Then
                Exit Sub
            End If
            Dim tbEnvio As DataTable = New DataTable
            ' Receives the whole tbMala rather than a filtered copy, together with lookup tables
            ' from dsTabelas, a new empty tbEnvio, the "cod_produtor" column name and the date
            ' chosen in the dialog.
            MalaDireta.gerar_cartas_impressas(tbMala, dsTabelas.Tables("parametros"), dsTabelas.Tables("produtores"),
                                                  DsMail.campos_selecionados, dsTabelas.Tables("seguradoras"), dsTabelas.Tables("ramos"), tbEnvio, "cod_produtor", stMail.datacarta)
        End If
    End Sub

    ''' <summary>
    ''' Prints the current grid with the given title.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de Endereços", True)
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    ''' <summary>
    ''' Saves the grid layout keyed by this form's Name. The matching delete below uses the same
    ''' key.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub
End Class
