' Keeps a DevExpress scheduler's appointment table in step with a remote service, and handles the
' agenda options, view buttons and a client grid on the same form. The storage insert, change and
' delete events each build a DataTable of the affected appointments. Each one sends it through
' webservicelocal or a SOAP client, chosen by wc_tipoacesso, checks the "vf" flag in the first
' result row, and then accepts the changes locally. carrega_agenda_do_usuario swaps copies of the
' service's "Appointments" and "agenda_usuario" tables into dsAcesso and rebinds them, and
' stAgenda holds the shown user's code and name, which the handlers share. The option handlers set
' a value in a shared structure, open a modal form, and then read that structure back to decide
' what to do.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The new appointment is taken from the last row of the dsAcesso "Appointments" table, not
    ''' from e.Objects. It is sent as a one-row table, and on success the server's "codigo" is
    ''' stored back into that same row's uniqueID.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentsInserted(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted
        ' These columns are the payload shape sent to frmAgenda_incluir; the change handler builds
        ' the same shape with an extra UniqueID column.
        Dim wdt As New Data.DataTable("Appointments")
        wdt.Columns.Add("Type", GetType(Integer))
        wdt.Columns.Add("StartDate", GetType(Date))
        wdt.Columns.Add("EndDate", GetType(Date))
        wdt.Columns.Add("AllDay", GetType(Boolean))
        wdt.Columns.Add("Subject", GetType(String))
        wdt.Columns.Add("Location", GetType(String))
        wdt.Columns.Add("Description", GetType(String))
        wdt.Columns.Add("Status", GetType(Integer))
        wdt.Columns.Add("Label", GetType(Integer))
        wdt.Columns.Add("ResourceID", GetType(Integer))
        wdt.Columns.Add("ResourceIDs", GetType(String))


        wdt.Columns.Add("ReminderInfo", GetType(String))
        wdt.Columns.Add("RecurrenceInfo", GetType(String))
        wdt.Columns.Add("TimeZoneId", GetType(String))

        wdt.Columns.Add("CustomField1", GetType(String))
        '=================================================================================

        With dsAcesso.Tables("Appointments").Rows(dsAcesso.Tables("Appointments").Rows.Count - 1)
            ' The surrounding With block reads the last row of the Appointments table, and wdt
            ' starts empty, so the row added here is always index 0.
            wdt.Rows.Add()
            wdt.Rows(0).Item("Type") = .Item("Type")
            wdt.Rows(0).Item("StartDate") = .Item("StartDate")
            wdt.Rows(0).Item("EndDate") = .Item("EndDate")
            wdt.Rows(0).Item("AllDay") = .Item("AllDay")
            wdt.Rows(0).Item("Subject") = .Item("Subject")
            wdt.Rows(0).Item("Location") = .Item("Location")
            wdt.Rows(0).Item("Description") = .Item("Description")
            wdt.Rows(0).Item("Status") = .Item("Status")
            wdt.Rows(0).Item("Label") = .Item("Label")

            ' ResourceID comes from stAgenda.codigousuario rather than from the row, so the
            ' appointment is filed under whichever user's agenda is loaded at that moment.
            wdt.Rows(0).Item("ResourceID") = stAgenda.codigousuario
            wdt.Rows(0).Item("ResourceIDs") = .Item("ResourceIDs")

            wdt.Rows(0).Item("ReminderInfo") = .Item("ReminderInfo")
            wdt.Rows(0).Item("RecurrenceInfo") = .Item("RecurrenceInfo")
            wdt.Rows(0).Item("TimeZoneId") = .Item("TimeZoneId")

            wdt.Rows(0).Item("CustomField1") = .Item("CustomField1")
        End With

        ' lgOk only records a transport failure, meaning either service call threw; a rejection by
        ' the service is reported separately through "vf".
        Dim lgOk As Boolean = True
        Dim dttRetorno As New DataTable
        ' A value of "D" routes the call to webservicelocal; any other value builds a SOAP client
        ' from criar_obj_web(0).
        If wc_tipoacesso = "D" Then

            Try

                ' The Finally block closes the waiting indicator opened here, whether the call
                ' returns or throws.
                exibir_aguardando()
                dttRetorno = webservicelocal.frmAgenda_incluir(wc_wregcliente, wdt)

            Catch ex As Exception

                lgOk = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try
                exibir_aguardando()

                ' The instance created by New is replaced at once by the client that criar_obj_web
                ' returns.
                Dim wsConexao As New webSyteLio.ServiceSoapClient
                wsConexao = criar_obj_web(0)

                dttRetorno = wsConexao.frmAgenda_incluir(wc_wregcliente, wdt)

            Catch ex As Exception
                lgOk = False


            Finally
                fechar_aguardando()


            End Try

        End If

        ' The exception detail is discarded, and the user sees one generic connection message.
        If lgOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The first result row carries "vf" as the success flag and "mensagem" as the text to
        ' show; on failure the local rows keep their pending state.
        If dttRetorno.Rows(0)("vf") = False Then
            erro_comum(dttRetorno.Rows(0)("mensagem"))
            Exit Sub

        End If


        ' Storing the server's code as uniqueID gives the later change and delete handlers the
        ' identifier they send back to the service.
        dsAcesso.Tables("Appointments").Rows(dsAcesso.Tables("Appointments").Rows.Count - 1)("uniqueID") = dttRetorno.Rows(0)("codigo")

        ' Accepting turns the Added row into Unchanged. If a row that is still Added is deleted,
        ' it is detached rather than marked Deleted, so GetChanges(Deleted) in OnApptDeleted would
        ' never report it.
        dsAcesso.Tables("Appointments").AcceptChanges()


        DsAgenda.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Each appointment in e.Objects becomes one row of wdt. Because wdt starts empty, loop index i
    ''' is also the row index.
    ''' </summary>
    Private Sub SchedulerStorage1_AppointmentsChanged(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged
        Dim wdt As New Data.DataTable("Appointments")
        Dim i As Integer

        ' Any conversion failure below shows its message and exits before anything is sent to the
        ' service.
        Try

            wdt.Columns.Add("Type", GetType(Integer))
            wdt.Columns.Add("StartDate", GetType(Date))
            wdt.Columns.Add("EndDate", GetType(Date))
            wdt.Columns.Add("AllDay", GetType(Boolean))
            wdt.Columns.Add("Subject", GetType(String))
            wdt.Columns.Add("Location", GetType(String))
            wdt.Columns.Add("Description", GetType(String))
            wdt.Columns.Add("Status", GetType(Integer))
            wdt.Columns.Add("Label", GetType(Integer))
            wdt.Columns.Add("ResourceID", GetType(Integer))
            wdt.Columns.Add("ResourceIDs", GetType(String))


            wdt.Columns.Add("ReminderInfo", GetType(String))
            wdt.Columns.Add("RecurrenceInfo", GetType(String))
            wdt.Columns.Add("TimeZoneId", GetType(String))

            wdt.Columns.Add("CustomField1", GetType(String))
            wdt.Columns.Add("UniqueID", GetType(Integer))

            Dim apt As DevExpress.XtraScheduler.Appointment
            Dim rowView As DataRowView
            For i = 0 To e.Objects.Count - 1
                apt = e.Objects(i)

                ' The storage is bound to the Appointments DataTable through
                ' AppointmentsBindingSource, which is set in carrega_agenda_do_usuario, so the
                ' source object is the row's DataRowView.
                rowView = apt.GetSourceObject(SchedulerStorage1)

                wdt.Rows.Add()
                wdt.Rows(i).Item("Type") = Convert.ToInt32(rowView("Type"))
                wdt.Rows(i).Item("StartDate") = Convert.ToDateTime(rowView("StartDate"))
                wdt.Rows(i).Item("EndDate") = Convert.ToDateTime(rowView("EndDate"))
                wdt.Rows(i).Item("AllDay") = Convert.ToBoolean(rowView("AllDay"))
                ' Convert.ToString turns DBNull into an empty string, so empty text fields are
                ' sent as "". The Integer and Date conversions have no such fallback and throw
                ' into the Catch.
                wdt.Rows(i).Item("Subject") = Convert.ToString(rowView("Subject"))
                wdt.Rows(i).Item("Location") = Convert.ToString(rowView("Location"))
                wdt.Rows(i).Item("Description") = Convert.ToString(rowView("Description"))
                wdt.Rows(i).Item("Status") = Convert.ToInt32(rowView("Status"))
                wdt.Rows(i).Item("Label") = Convert.ToInt32(rowView("Label"))


                ' The same ResourceID rule as on insert applies: the agenda currently loaded
                ' decides the owner.
                wdt.Rows(i).Item("ResourceID") = stAgenda.codigousuario
                wdt.Rows(i).Item("ResourceIDs") = Convert.ToString(rowView("ResourceIDs"))

                wdt.Rows(i).Item("ReminderInfo") = Convert.ToString(rowView("ReminderInfo"))
                wdt.Rows(i).Item("RecurrenceInfo") = Convert.ToString(rowView("RecurrenceInfo"))
                wdt.Rows(i).Item("TimeZoneId") = Convert.ToString(rowView("TimeZoneId"))

                wdt.Rows(i).Item("CustomField1") = Convert.ToString(rowView("CustomField1"))
                ' UniqueID is the server identifier, either loaded from the service or written
                ' back after an insert.
                wdt.Rows(i).Item("UniqueID") = Convert.ToInt32(rowView("UniqueID"))

            Next
        Catch ex As Exception
            erro_comum(ex.Message)

            Exit Sub
        End Try

        '=================================================================================

        Dim lgOk As Boolean = True
        Dim dttRetorno As New DataTable
        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()
                dttRetorno = webservicelocal.frmAgenda_alterar(wc_wregcliente, wdt)

            Catch ex As Exception

                lgOk = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try
                exibir_aguardando()

                Dim wsConexao As New webSyteLio.ServiceSoapClient
                wsConexao = criar_obj_web(0)

                dttRetorno = wsConexao.frmAgenda_alterar(wc_wregcliente, wdt)

            Catch ex As Exception
                lgOk = False


            Finally
                fechar_aguardando()


            End Try

        End If

        If lgOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        If dttRetorno.Rows(0)("vf") = False Then
            erro_comum(dttRetorno.Rows(0)("mensagem"))
            Exit Sub

        End If


        DsAgenda.AcceptChanges()


    End Sub

    ''' <summary>
    ''' e.Objects is not read here. Every row in the Appointments table that is marked Deleted is
    ''' gathered, and its original uniqueID is sent once.
    ''' </summary>
    Private Sub OnApptDeleted(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsDeleted
        Dim lgTem As Boolean = True

        Dim dttRegExcluir As New DataTable
        Dim dttExclusaoConfirmada As New DataTable("Appointments")
        Try

            ' GetChanges returns Nothing when no row is in the Deleted state, which the check
            ' below handles by exiting.
            dttRegExcluir = dsAcesso.Tables("Appointments").GetChanges(DataRowState.Deleted)

            dttExclusaoConfirmada.Columns.Add("uniqueID", GetType(Integer))

            If IsNothing(dttRegExcluir) = True Then
                Exit Sub

            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Exit Sub

        End Try

        For i = 0 To dttRegExcluir.Rows.Count - 1
            Dim cod = dttRegExcluir.Rows(i)
            ' A deleted row has no Current version, so the value must be read from
            ' DataRowVersion.Original, or the access throws DeletedRowInaccessibleException.
            Dim ln_codigo As Integer = dttRegExcluir.Rows(i)("uniqueID", DataRowVersion.Original)

            lgTem = True
            ' A linear scan removes duplicates. For example, ids 12, 15, 12 produce a table
            ' holding 12 and 15.
            For ii = 0 To dttExclusaoConfirmada.Rows.Count - 1
                If dttExclusaoConfirmada.Rows(ii)("uniqueID") = ln_codigo Then
                    lgTem = False
                    Exit For
                End If

            Next


            If lgTem = True Then
                dttExclusaoConfirmada.Rows.Add()
                dttExclusaoConfirmada.Rows(dttExclusaoConfirmada.Rows.Count - 1)("uniqueID") = ln_codigo

            End If

            cod = Nothing
        Next

        '=================================================================================

        Dim lgOk As Boolean = True
        Dim dttRetorno As New DataTable
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                dttRetorno = webservicelocal.frmAgenda_excluir(wc_wregcliente, dttExclusaoConfirmada)

            Catch ex As Exception

                lgOk = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try
                exibir_aguardando()

                Dim wsConexao As New webSyteLio.ServiceSoapClient
                wsConexao = criar_obj_web(0)

                dttRetorno = wsConexao.frmAgenda_excluir(wc_wregcliente, dttExclusaoConfirmada)

            Catch ex As Exception
                lgOk = False


            Finally
                fechar_aguardando()


            End Try

        End If

        If lgOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        If dttRetorno.Rows(0)("vf") = False Then
            erro_comum(dttRetorno.Rows(0)("mensagem"))
            Exit Sub

        End If


        ' Accepting removes the Deleted rows for good, so they are not sent again on the next
        ' delete event. When the service fails, this line is skipped and the rows stay Deleted.
        dsAcesso.Tables("Appointments").AcceptChanges()

    End Sub


    ''' <summary>
    ''' The scheduler's built-in editor is replaced with AppointmentFormOutlook2007Style. Setting
    ''' e.Handled stops the default form, and Using disposes the dialog once ShowDialog returns.
    ''' </summary>
    Private Sub SchedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        ' Access the SchedulerControl. 
        Dim control As DevExpress.XtraScheduler.SchedulerControl = CType(sender, DevExpress.XtraScheduler.SchedulerControl)
        ' Create a custom form.
        Using form As New AppointmentFormOutlook2007Style(control, e.Appointment, e.OpenRecurrenceForm)
            ' Handle the event.
            e.DialogResult = form.ShowDialog()
            e.Handled = True
        End Using

    End Sub

    Private Sub cmdOpcoesAgenda_Click(sender As Object, e As EventArgs) Handles cmdOpcoesAgenda.Click

        ' 7 is the sentinel for cancelled. If frmAgendaOpcoes closes without storing a choice,
        ' Case 7 runs and nothing happens.
        stAgenda.opcaoselecionada = 7 'CANCELOU
        abrir_form(frmAgendaOpcoes, True)

        ' Cases 1, 3 and 8 only proceed when the loaded agenda belongs to the logged-in user,
        ' meaning stUsuario.codigo equals stAgenda.codigousuario.
        Select Case stAgenda.opcaoselecionada
            Case 1
                'PARA QUE MUDE O VISUAL DESTA AGENDA APENAS.
                If stUsuario.codigo <> stAgenda.codigousuario Then
                    mensagem("Atenção!", "Você não pode definir visual da agenda de outro usuário.")
                    Exit Sub
                End If
                abrir_form(frmAgendaVisual, True)

            Case 2     'SELECIONAR USUÁRIO
                stAgenda.confirma = False
                abrir_form(frmAgendaSelecionaUsuario, True)
                If stAgenda.confirma = False Then Exit Sub

                ' The default load window runs from one month before today to two months after,
                ' and each end is passed through data12.
                Dim wd_inicio As Date = Today.AddMonths(-1)
                wd_inicio = data12(wd_inicio)
                Dim wd_final As Date = Today.AddMonths(2)
                wd_final = data12(wd_final)

                ' frmAgendaSelecionaUsuario leaves the chosen user in stAgenda, and that user is
                ' reloaded here with the default window.
                If carrega_agenda_do_usuario(stAgenda.codigousuario, stAgenda.nomeusuario, wd_inicio, wd_final) = False Then Exit Sub


            Case 3   'LIBERAR O USO PARA OUTROS USUÁRIOS
                If stUsuario.codigo <> stAgenda.codigousuario Then
                    mensagem("Atenção!", "Você não pode liberar o uso da agenda de outro usuário.")
                    Exit Sub
                End If


                abrir_form(frmAgendaLiberarAcesso, True)

            Case 4   'AGENDA PADRÂO-USUÁRIO LOGADO
                ' Nothing is reloaded when the logged-in user's agenda is already shown.
                If stAgenda.codigousuario = stUsuario.codigo Then Exit Sub

                carregar_agenda_uso_atual()

            Case 5 'PERÍODO DA AGENDA PARA PESQUISAR
                ' The period form opens with today minus two months to today plus four months, and
                ' the user can change both ends before confirming.
                stPegaData.inicio = Today.AddMonths(-2)
                stPegaData.final = Today.AddMonths(4)
                stPegaData.confirma = False
                stPegaData.titulo = "Período da Agenda"
                abrir_form(frmPegaData, True)
                If stPegaData.confirma = False Then Exit Sub

                If carrega_agenda_do_usuario(stAgenda.codigousuario, stAgenda.nomeusuario, stPegaData.inicio, stPegaData.final) = False Then
                    Exit Sub
                End If


            Case 6 'ROTINA DE PREVIEW

                ' Five print styles get 7pt Arial fonts, top and bottom margins of 50
                ' (PageSettings margins are in hundredths of an inch) and monochrome output before
                ' the preview opens.
                For i = 0 To 4
                    SchedulerControl1.PrintStyles(i).AppointmentFont = New System.Drawing.Font("Arial", 7)
                    SchedulerControl1.PrintStyles(i).HeadingsFont = New System.Drawing.Font("Arial", 7)
                    SchedulerControl1.PrintStyles(i).PageSettings.Margins.Top = 50
                    SchedulerControl1.PrintStyles(i).PageSettings.Margins.Bottom = 50
                    SchedulerControl1.PrintStyles(i).PageSettings.Color = False
                Next


                SchedulerControl1.ShowPrintPreview()

            Case 7

            Case 8 'definir horário agenda
                If stUsuario.codigo <> stAgenda.codigousuario Then
                    mensagem("Atenção!", "Você não pode definir horário da agenda de outro usuário.")
                    Exit Sub
                End If


                abrir_form(frmAgendaHorario, True)

        End Select

    End Sub

    ''' <summary>
    ''' Reloads the user currently shown in stAgenda, using the same default window as the
    ''' user-selection option.
    ''' </summary>
    Private Sub cmdAtualizarAgenda_Click(sender As Object, e As EventArgs) Handles cmdAtualizarAgenda.Click

        Dim wd_inicio As Date = Today.AddMonths(-1)
        wd_inicio = data12(wd_inicio)
        Dim wd_final As Date = Today.AddMonths(2)
        wd_final = data12(wd_final)

        If carrega_agenda_do_usuario(stAgenda.codigousuario, stAgenda.nomeusuario, wd_inicio, wd_final) = False Then Exit Sub


    End Sub

    ''' <summary>
    ''' Switches the agenda back to the logged-in user and returns False when the load fails.
    ''' </summary>
    Public Function carregar_agenda_uso_atual() As Boolean
        Dim wd_inicio As Date = Today.AddMonths(-1)
        wd_inicio = data12(wd_inicio)
        Dim wd_final As Date = Today.AddMonths(2)
        wd_final = data12(wd_final)

        If carrega_agenda_do_usuario(stUsuario.codigo, stUsuario.descricao, wd_inicio, wd_final) = False Then Return False

        Return True


    End Function
    ''' <summary>
    ''' Fetches one user's appointments for the date range and replaces the local tables with them.
    ''' stAgenda is only updated after the tables are swapped, so a failed load leaves the previous
    ''' agenda and owner in place.
    ''' </summary>
    Public Function carrega_agenda_do_usuario(ByVal wn_codusuario As Integer, ByVal wc_nomeusuario As String, ByVal wd_inicio As Date, ByVal wd_final As Date) As Boolean
        Dim dst As New DataSet
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dst = webservicelocal.frmAgenda_carregar_usuario_data(wc_wregcliente, wn_codusuario, wd_inicio, wd_final)

            Else

                Dim wsConexao As New webSyteLio.ServiceSoapClient
                wsConexao = criar_obj_web(0)

                dst = wsConexao.frmAgenda_carregar_usuario_data(wc_wregcliente, wn_codusuario, wd_inicio, wd_final)

            End If

            ' There is no Finally block here, so the Catch below closes the waiting indicator as
            ' well.
            fechar_aguardando()


            ' An empty DataSet is reported as a load error. If a table is missing by name, the
            ' indexer returns Nothing, .Copy throws, and the Catch handles it.
            If dst.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            '---

            Dim dt1 As New DataTable
            ' Copy is required because a DataTable can belong to only one DataSet; adding dst's
            ' own table to dsAcesso would throw.
            dt1 = dst.Tables("Appointments").Copy

            Dim dt2 As New DataTable
            dt2 = dst.Tables("agenda_usuario").Copy

            ' The copied tables keep their names, so later lookups of "Appointments" and
            ' "agenda_usuario" find the new data.
            dsAcesso.Tables.Remove("Appointments")
            dsAcesso.Tables.Add(dt1)
            dsAcesso.Tables.Remove("agenda_usuario")
            dsAcesso.Tables.Add(dt2)

            stAgenda.codigousuario = wn_codusuario
            stAgenda.nomeusuario = wc_nomeusuario

            ' The view is brought back to today, and Day view opens scrolled to 06:00.
            SchedulerControl1.GoToDate(Today)
            SchedulerControl1.DayView.TopRowTime = New TimeSpan(6, 0, 0)

            lblUsuarioAgenda.Text = wc_nomeusuario

            AppointmentsBindingSource.DataSource = dsAcesso.Tables("Appointments")
            UsuariosBindingSource.DataSource = dst.Tables("agenda_usuario")


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    ''' <summary>
    ''' The day, week and month buttons all jump to today first; only Day view also resets the first
    ''' visible hour to 06:00.
    ''' </summary>
    Private Sub cmdAgendaDia_Click(sender As Object, e As EventArgs) Handles cmdAgendaDia.Click
        SchedulerControl1.GoToDate(Today)
        SchedulerControl1.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
        SchedulerControl1.DayView.TopRowTime = New TimeSpan(6, 0, 0)
    End Sub

    Private Sub cmdAgendaSemana_Click(sender As Object, e As EventArgs) Handles cmdAgendaSemana.Click
        SchedulerControl1.GoToDate(Today)

        SchedulerControl1.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek

    End Sub

    Private Sub cmdAgendaMes_Click(sender As Object, e As EventArgs) Handles cmdAgendaMes.Click
        SchedulerControl1.GoToDate(Today)

        SchedulerControl1.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Month
    End Sub

    ''' <summary>
    ''' The grid layout is saved under this form's Name, and the delete button below uses the same
    ''' key.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click_1(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' confirma = 0 is the cancelled sentinel. The search uses a single date as both ends of the
    ''' range, after each end passes through data12.
    ''' </summary>
    Private Sub SimpleButton35_Click(sender As Object, e As EventArgs) Handles SimpleButton35.Click
        stBuscaCliente.confirma = 0
        abrir_form(frmBuscaDetalhadaCliente, True)
        If stBuscaCliente.confirma = 0 Then Exit Sub

        inicializa_variavies_tipo()

        Dim dt1 As Date = stBuscaCliente.data
        Dim dt2 As Date = stBuscaCliente.data
        dt1 = data12(dt1)
        dt2 = data12(dt2)

        filtrar_clientes(stBuscaCliente.tipo, stBuscaCliente.descricao, stBuscaCliente.codigo, dt1, dt2)
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' The double-click is ignored unless linha_valida accepts the current row and
        ' acesso_produtor_cliente allows the logged-in producer to see that client.
        If linha_valida(GridView1) = False Then Exit Sub


        If acesso_produtor_cliente(dsInicial.Tables("clientes").Rows(wn_linhadev(GridView1))("codcli"), stUsuario.cod_produtor) = False Then Exit Sub

        ' wn_linhadev(GridView1) gives the index into the clients table, and that row's codcli is
        ' placed in stCliente for the summary form.
        stCliente.codcli = dsInicial.Tables("clientes").Rows(wn_linhadev(GridView1))("codcli")
        ' Disposing the default instance first makes the next access to frmClientesResumo build a
        ' fresh form for the new client.
        frmClientesResumo.Dispose()
        abrir_form(frmClientesResumo, False)

    End Sub

    Private Sub fraBuscaCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraBuscaCliente.CustomButtonClick
        inicializa_variavies_tipo()

        ' Resets the type variables and filters with fixed arguments: 21, empty text, code 0, and
        ' today as both dates.
        filtrar_clientes(21, "", 0, Today, Today)

    End Sub

    ''' <summary>
    ''' Stores the indices of the checked items as a list ending in semicolons. For example,
    ''' checking items 0 and 2 gives "0;2;".
    ''' </summary>
    Private Sub fraTipoCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraTipoCliente.CustomButtonClick
        Dim i As Integer
        Dim Obj As DevExpress.XtraEditors.Controls.CheckedListBoxItem
        Dim ls_filtro As String = ""
        For i = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1
            Obj = CheckedComboBoxEdit1.Properties.Items(i)
            If Obj.CheckState = CheckState.Checked Then
                ls_filtro = ls_filtro & CStr(i) & ";"
            End If
            Obj = Nothing
        Next i

        ' The setting is only saved when at least one item is checked, so unchecking everything
        ' keeps the previously saved list.
        If ls_filtro <> "" Then
            stLocal.combocliente = ls_filtro
            gravar_config()
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the checked combo from a_tipocliente and restores the saved checks. Items are
    ''' cleared first, so item index i matches row index i.
    ''' </summary>
    Public Function inicializa_combo_tipo_cliente() As Boolean

        Dim i As Integer
        Dim dtr As DataRow
        CheckedComboBoxEdit1.Properties.Items.Clear()
        For i = 0 To dsInicial.Tables("a_tipocliente").Rows.Count - 1
            dtr = dsInicial.Tables("a_tipocliente").Rows(i)
            CheckedComboBoxEdit1.Properties.Items.Add(dtr("descricao"))
            ' A leading ";" is added so every stored index has a delimiter on both sides. For
            ' example, "0;2;" becomes ";0;2;", which matches ";2;" but not ";1;", and a stored
            ' "12;" would not match ";2;".
            If verificar_texto_existe_string(";" & stLocal.combocliente, ";" & CStr(i) & ";") = True Then
                CheckedComboBoxEdit1.Properties.Items(i).CheckState = CheckState.Checked
            End If
            dtr = Nothing
        Next i


        Return True

    End Function

    ''' <summary>
    ''' Clicking the version label opens the connection information form as a modal dialog.
    ''' </summary>
    Private Sub ExibirVersao_Click(sender As Object, e As EventArgs) Handles lblVersao.Click
        abrir_form(frmInfoConexao, True)
    End Sub


End Class
