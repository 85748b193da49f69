' Shared helpers for the whole application: builders for the DataTables that describe insert,
' update, delete and select requests, date and text formatting, check-digit tests for CPF, CNPJ,
' licence and generic modulo-11 codes, money amounts in words, and DataTable lookups, copies and
' grid-driven deletes. Much of it works through global state: stRegiao picks masks, captions,
' address layout and currency words, stUsuario with frmInicial.dsAcesso decides which menu items
' are enabled, and dialog text reaches frmMensagem and frmConfirma through module variables set
' just before ShowDialog. Grid helpers map the focused row handle to a DataTable index with
' wn_linhadev, and config.xml and saved grid layouts live under CurDir().
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraNavBar
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraBars.Ribbon
Imports System.ServiceModel
Imports System.Management
Module Rotinas

    ''' <summary>
    ''' Gives two empty DataTables the columns of an insert/update/delete request. tbTabelas holds
    ''' one row per table with the command, the table name and a single filter column with its
    ''' integer value. tbCampos holds one row per field with a type tag and one value column per
    ''' supported type. It must run once, before the tabelas_IUD_inserir calls, and only on tables
    ''' without these columns, because adding a column name that already exists throws
    ''' DuplicateNameException. It always returns True.
    ''' </summary>
    Public Function tabelas_IUD_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable) As Boolean

        tbTabelas.Columns.Add("comando", GetType(System.String))
        tbTabelas.Columns.Add("tabela", GetType(System.String))
        tbTabelas.Columns.Add("where", GetType(System.String))
        tbTabelas.Columns.Add("vlwhere", GetType(System.Int32))

        tbCampos.Columns.Add("tabela", GetType(System.String))
        tbCampos.Columns.Add("campo", GetType(System.String))
        tbCampos.Columns.Add("tipo", GetType(System.String))
        tbCampos.Columns.Add("vlint", GetType(System.Int32))
        tbCampos.Columns.Add("vldate", GetType(System.DateTime))
        tbCampos.Columns.Add("vlstring", GetType(System.String))
        ' Decimal values are held as Single here, so they keep only about seven significant
        ' digits.
        tbCampos.Columns.Add("vldecimal", GetType(System.Single))
        tbCampos.Columns.Add("vlbit", GetType(System.Boolean))

        Return True
    End Function
    ''' <summary>
    ''' Appends one table row for an insert/update/delete request. Rows.Add() with no arguments
    ''' creates a row of nulls at the end, and the following lines fill that last row by index Count
    ''' - 1. wn_vlwhere is the integer value paired with the filter column named in wc_where, so
    ''' only an integer filter value can be carried in this table.
    ''' </summary>
    Public Function tabelas_IUD_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_comando As String, ByVal wc_tabela As String, ByVal wc_where As String, ByVal wn_vlwhere As Integer) As Boolean

        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("comando") = wc_comando
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("where") = wc_where
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("vlwhere") = wn_vlwhere
        Return True
    End Function
    ''' <summary>
    ''' Appends one field row, linked to a row added by tabelas_IUD_inserirtabela only through the
    ''' table name text in wc_tabela. Every call fills all five value columns, so callers pass
    ''' placeholder values for the types the field does not use, and wc_tipo is stored with them as
    ''' the field's type tag.
    ''' </summary>
    Public Function tabelas_IUD_inserircampo(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wc_tipo As String,
                                         ByVal wn_vlint As Integer, ByVal wd_vldate As DateTime, ByVal wc_vlstring As String,
                                         ByVal wn_vldecimal As Single, ByVal wl_vlbit As Boolean) As Boolean

        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tipo") = wc_tipo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlint") = wn_vlint
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldate") = wd_vldate
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlstring") = wc_vlstring
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlbit") = wl_vlbit

        Return True
    End Function
    ''' <summary>
    ''' Prepares the six tables of a select request: the tables to read with a result name and a row
    ''' limit, the fields to return, free join text, typed filter conditions with a comparison sign,
    ''' and the order by and group by fields. As with tabelas_IUD_criar, it runs once on fresh
    ''' DataTables before any tabelas_SELECT_inserir call; a second call on the same tables throws
    ''' because the columns already exist.
    ''' </summary>
    Public Function tabelas_SELECT_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable, ByRef tbJoin As DataTable, ByRef tbWhere As DataTable, ByRef tbOrder As DataTable, ByRef tbGroup As DataTable) As Boolean

        tbTabelas.Columns.Add("tabela", GetType(System.String))
        tbTabelas.Columns.Add("tabelaretorno", GetType(System.String))
        tbTabelas.Columns.Add("ntop", GetType(System.Int32))

        tbCampos.Columns.Add("tabela", GetType(System.String))
        tbCampos.Columns.Add("campo", GetType(System.String))

        tbJoin.Columns.Add("tabela", GetType(System.String))
        tbJoin.Columns.Add("textojoin", GetType(System.String))

        tbWhere.Columns.Add("tabela", GetType(System.String))
        tbWhere.Columns.Add("campo", GetType(System.String))
        tbWhere.Columns.Add("tipo", GetType(System.String))
        tbWhere.Columns.Add("vlint", GetType(System.Int32))
        tbWhere.Columns.Add("vldate", GetType(System.DateTime))
        tbWhere.Columns.Add("vlstring", GetType(System.String))
        tbWhere.Columns.Add("vldecimal", GetType(System.Single))
        tbWhere.Columns.Add("vlbit", GetType(System.Boolean))
        tbWhere.Columns.Add("sinal", GetType(System.String))

        tbOrder.Columns.Add("tabela", GetType(System.String))
        tbOrder.Columns.Add("campo", GetType(System.String))

        tbGroup.Columns.Add("tabela", GetType(System.String))
        tbGroup.Columns.Add("campo", GetType(System.String))

        Return True
    End Function
    ''' <summary>
    ''' Registers a table to query; wc_tabelaretorno is stored as the result table name and wn_top
    ''' as the row limit in ntop.
    ''' </summary>
    Public Function tabelas_SELECT_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_tabela As String, ByVal wc_tabelaretorno As String, ByVal wn_top As Integer) As Boolean

        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabelaretorno") = wc_tabelaretorno
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("ntop") = wn_top

        Return True
    End Function
    Public Function tabelas_SELECT_inserircampos(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean


        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo

        Return True
    End Function
    ''' <summary>
    ''' Join clauses are stored as free text per table, so the caller writes the join condition
    ''' exactly as it should appear.
    ''' </summary>
    Public Function tabelas_SELECT_inserirjoin(ByRef tbJoin As DataTable, ByVal wc_tabela As String, ByVal wc_textojoin As String) As Boolean

        tbJoin.Rows.Add()
        tbJoin.Rows(tbJoin.Rows.Count - 1)("tabela") = wc_tabela
        tbJoin.Rows(tbJoin.Rows.Count - 1)("textojoin") = wc_textojoin

        Return True
    End Function
    ''' <summary>
    ''' Order and group fields are kept as table and field pairs, one row per call, in the order the
    ''' calls are made.
    ''' </summary>
    Public Function tabelas_SELECT_inserirorder(ByRef tbOrder As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean

        tbOrder.Rows.Add()
        tbOrder.Rows(tbOrder.Rows.Count - 1)("tabela") = wc_tabela
        tbOrder.Rows(tbOrder.Rows.Count - 1)("campo") = wc_campo

        Return True
    End Function
    Public Function tabelas_SELECT_inserirgroup(ByRef tbGroup As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean

        tbGroup.Rows.Add()
        tbGroup.Rows(tbGroup.Rows.Count - 1)("tabela") = wc_tabela
        tbGroup.Rows(tbGroup.Rows.Count - 1)("campo") = wc_campo

        Return True
    End Function
    ''' <summary>
    ''' Adds a filter condition shaped like the tabelas_IUD field rows plus a sinal column for the
    ''' comparison sign; as there, all five typed value columns are filled and wc_tipo tags the one
    ''' that applies.
    ''' </summary>
    Public Function tabelas_SELECT_inserirwhere(ByRef tbWhere As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wc_tipo As String, ByVal wn_vlint As Integer, ByVal wd_vldate As DateTime, ByVal wc_vlstring As String,
                                    ByVal wn_vldecimal As Single, ByVal wl_vlbit As Boolean, ByVal wc_sinal As String) As Boolean

        tbWhere.Rows.Add()
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tabela") = wc_tabela
        tbWhere.Rows(tbWhere.Rows.Count - 1)("campo") = wc_campo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tipo") = wc_tipo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlint") = wn_vlint
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldate") = wd_vldate
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlstring") = wc_vlstring
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlbit") = wl_vlbit
        tbWhere.Rows(tbWhere.Rows.Count - 1)("sinal") = wc_sinal

        Return True
    End Function
    ''' <summary>
    ''' Only for region code 2 is the edit mask cleared and the length raised to 25 characters, so
    ''' documents of any layout can be typed; for every other region the control's existing mask and
    ''' length are left as they are. The return is always True, boxed as Object.
    ''' </summary>
    Public Function mascara_cpf_cnpj(ByVal txtCPFCNPJPADRAO As DevExpress.XtraEditors.TextEdit) As Object

        If stRegiao.codigo = 2 Then
            txtCPFCNPJPADRAO.Properties.Mask.EditMask = ""
            txtCPFCNPJPADRAO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtCPFCNPJPADRAO.Properties.MaxLength = 25
        End If

        Return True
    End Function
    ''' <summary>
    ''' Walks the text one character at a time and stops at the first character that
    ''' verificar_texto_existe_string does not find in the digit list, so the result is True only
    ''' when every character passes that check. An empty string, or Nothing whose Len is 0, never
    ''' enters the loop and returns True.
    ''' </summary>
    Public Function my_isnumeric(ByVal wc_texto As String) As Boolean
        'rotina compativel com carateres numericos europeus

        Dim wl_numeric As Boolean = True
        Dim i, wn_tamanho As Integer
        Dim wc_car As String

        wn_tamanho = Len(wc_texto)
        For i = 1 To wn_tamanho
            wc_car = Mid(wc_texto, i, 1)
            If Not verificar_texto_existe_string("0123456789", wc_car) Then
                wl_numeric = False
                Exit For
            End If
        Next

        Return wl_numeric

    End Function
    ''' <summary>
    ''' Builds a 24-hour HH:mm text from the hour and minute, each zero-padded to two digits by
    ''' strzeron; seconds are dropped, so 9:05:59 gives 09:05.
    ''' </summary>
    Public Function retorna_hora(ByVal wd_data As DateTime) As String

        Dim wc_ = "00:00"
        Dim wc_hr, wc_min As String

        wc_hr = strzeron(wd_data.Hour, 2)
        wc_min = strzeron(wd_data.Minute, 2)

        wc_ = wc_hr & ":" & wc_min

        Return wc_

    End Function
    ''' <summary>
    ''' TimeSpan.Hours is only the hours component, 0 to 23, so whole days are lost: a span of 1 day
    ''' 2 hours 30 minutes gives 02:30.
    ''' </summary>
    Public Function retorna_hora_timespam(ByVal wd_data As TimeSpan) As String

        Dim wc_ = "00:00"
        Dim wc_hr, wc_min As String

        wc_hr = strzeron(wd_data.Hours, 2)
        wc_min = strzeron(wd_data.Minutes, 2)

        wc_ = wc_hr & ":" & wc_min

        Return wc_

    End Function
    ''' <summary>
    ''' Maps a stored preference code to the hour range shown by the scheduler. Code 0 shows 0 to
    ''' 23; codes 1 to 20 come in five-code blocks, where the start hour is 6 + (code - 1) \ 5 and
    ''' the end hour is 18 + (code - 1) Mod 5, so code 13 gives 8 to 20. Any other code keeps the
    ''' initial 0 to 24.
    ''' </summary>
    Public Function definir_horario_agenda(ByVal wn_valor As Integer) As Boolean

        Dim wn_hrini As Integer = 0
        Dim wn_hrfim As Integer = 24

        Select Case wn_valor
            Case 0
                wn_hrini = 0
                wn_hrfim = 23
            Case 1
                wn_hrini = 6
                wn_hrfim = 18
            Case 2
                wn_hrini = 6
                wn_hrfim = 19
            Case 3
                wn_hrini = 6
                wn_hrfim = 20
            Case 4
                wn_hrini = 6
                wn_hrfim = 21
            Case 5
                wn_hrini = 6
                wn_hrfim = 22
            Case 6
                wn_hrini = 7
                wn_hrfim = 18
            Case 7
                wn_hrini = 7
                wn_hrfim = 19
            Case 8
                wn_hrini = 7
                wn_hrfim = 20
            Case 9
                wn_hrini = 7
                wn_hrfim = 21
            Case 10
                wn_hrini = 7
                wn_hrfim = 22
            Case 11
                wn_hrini = 8
                wn_hrfim = 18
            Case 12
                wn_hrini = 8
                wn_hrfim = 19
            Case 13
                wn_hrini = 8
                wn_hrfim = 20
            Case 14
                wn_hrini = 8
                wn_hrfim = 21
            Case 15
                wn_hrini = 8
                wn_hrfim = 22
            Case 16
                wn_hrini = 9
                wn_hrfim = 18
            Case 17
                wn_hrini = 9
                wn_hrfim = 19
            Case 18
                wn_hrini = 9
                wn_hrfim = 20
            Case 19
                wn_hrini = 9
                wn_hrfim = 21
            Case 20
                wn_hrini = 9
                wn_hrfim = 22
        End Select

        ' The same range is written to the day, full week and work week views of the main form's
        ' scheduler, so switching between those views keeps the same visible hours; other views
        ' are not touched.
        frmInicial.SchedulerControl1.Views.DayView.VisibleTime.Start = TimeSpan.FromHours(wn_hrini)
        frmInicial.SchedulerControl1.Views.DayView.VisibleTime.End = TimeSpan.FromHours(wn_hrfim)

        frmInicial.SchedulerControl1.Views.FullWeekView.VisibleTime.Start = TimeSpan.FromHours(wn_hrini)
        frmInicial.SchedulerControl1.Views.FullWeekView.VisibleTime.End = TimeSpan.FromHours(wn_hrfim)

        frmInicial.SchedulerControl1.Views.WorkWeekView.VisibleTime.Start = TimeSpan.FromHours(wn_hrini)
        frmInicial.SchedulerControl1.Views.WorkWeekView.VisibleTime.End = TimeSpan.FromHours(wn_hrfim)

        Return True

    End Function
    ''' <summary>
    ''' Shows a form modally or modelessly. wl_unica forces a modal ShowDialog; otherwise the global
    ''' stFormulario.janelassimultaneas decides, with True giving a modeless window that has its own
    ''' taskbar entry. Callers that read results from the form after this returns only get them in
    ''' the modal case, because Show returns at once.
    ''' </summary>
    Public Function abrir_form(ByVal frm As DevExpress.XtraEditors.XtraForm, Optional ByVal wl_unica As Boolean = False) As Boolean

        If wl_unica Then
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        Else
            If stFormulario.janelassimultaneas Then
                frm.ShowInTaskbar = True
                frm.Show()
            Else
                frm.ShowInTaskbar = False
                frm.ShowDialog()
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' Normalises a possibly-null database value to trimmed upper-case text; DBNull gives an empty
    ''' string. Any other Object is converted to String implicitly by Trim, so numbers come back as
    ''' their text.
    ''' </summary>
    Public Function stValido(ByVal wc_string As Object) As String

        Dim wc_ As String = ""

        If Not IsDBNull(wc_string) Then
            wc_ = Trim(wc_string)
            wc_ = UCase(wc_)
        End If

        Return wc_

    End Function
    ''' <summary>
    ''' Age in whole years as of today. A birthday later in the year, or later in the current month,
    ''' subtracts one: born 15/06/2000, on 10/06/2024 the months match and day 10 &lt; 15, so i = 1
    ''' and the age is 2024 - 2000 - 1 = 23. DBNull, non-dates and dates after today all yield 0.
    ''' </summary>
    Public Function calcula_idade(ByVal wd_data As Object) As Integer

        Dim i As Byte
        Dim wn_idade As Integer = 0

        If Not IsDBNull(wd_data) Then
            'CALCULA A IDADE
            wn_idade = -1
            If IsDate(wd_data) Then
                If data_1_menorigual_2(wd_data, Today) Then
                    i = 0
                    If Month(Today) = Month(wd_data) Then
                        If DateAndTime.Day(Today) < DateAndTime.Day(wd_data) Then i = 1
                    Else
                        If Month(Today) < Month(wd_data) Then i = 1
                    End If
                    wn_idade = Year(Today) - Year(wd_data) - i
                End If
            End If
        End If

        ' -1 marks a non-date or a future date; this version reports it as 0, unlike
        ' calcula_idade_faixas.
        If wn_idade = -1 Then wn_idade = 0

        Return wn_idade

    End Function
    ''' <summary>
    ''' Same calculation as calcula_idade, but -1 is kept as the result for DBNull, non-date or
    ''' future input, so callers can tell a missing age from an age of 0.
    ''' </summary>
    Public Function calcula_idade_faixas(ByVal wd_data As Object) As Integer

        Dim i As Byte
        Dim wn_idade As Integer = -1

        If Not IsDBNull(wd_data) Then
            'CALCULA A IDADE
            wn_idade = -1
            If IsDate(wd_data) Then
                If data_1_menorigual_2(wd_data, Today) Then
                    i = 0
                    If Month(Today) = Month(wd_data) Then
                        If DateAndTime.Day(Today) < DateAndTime.Day(wd_data) Then i = 1
                    Else
                        If Month(Today) < Month(wd_data) Then i = 1
                    End If
                    wn_idade = Year(Today) - Year(wd_data) - i
                End If
            End If
        End If

        Return wn_idade

    End Function
    ''' <summary>
    ''' True when the first date is on or before the second by DateDiff in days; equal dates give 0
    ''' and count as True.
    ''' </summary>
    Public Function data_1_menorigual_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean

        If DateDiff(DateInterval.Day, wd_data1, wd_data2) >= 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Rebuilds the date from its day, month and year text and sets the time to 12:00, so
    ''' 05/03/2024 17:40 becomes 05/03/2024 12:00. DBNull is passed through unchanged, which lets
    ''' loop12 apply it to nullable columns. The argument is Object, so Day, Month and Year are read
    ''' late-bound and a value that is not a date fails there.
    ''' </summary>
    Public Function data12(ByVal wd_data As Object) As Object

        Dim wc_ As String
        Dim wd_ As DateTime

        If IsDBNull(wd_data) Then
            Return DBNull.Value
        End If
        wc_ = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        wd_ = DateTime.ParseExact(wc_, "dd/MM/yyyy", Nothing)
        wd_ = wd_.AddHours(12)

        Return wd_

    End Function
    ''' <summary>
    ''' Sets up to five date columns of every row to noon through data12, in place, and returns the
    ''' same table. AcceptChanges afterwards marks the rows unchanged, so this normalisation does
    ''' not leave them Modified. Empty optional names are skipped; wd1 is always processed.
    ''' </summary>
    Public Function loop12(ByVal tb As DataTable, ByVal wd1 As String, Optional ByVal wd2 As String = "", Optional ByVal wd3 As String = "", Optional ByVal wd4 As String = "", Optional ByVal wd5 As String = "") As DataTable

        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                .Item(wd1) = data12(.Item(wd1))
                If wd2 <> "" Then .Item(wd2) = data12(.Item(wd2))
                If wd3 <> "" Then .Item(wd3) = data12(.Item(wd3))
                If wd4 <> "" Then .Item(wd4) = data12(.Item(wd4))
                If wd5 <> "" Then .Item(wd5) = data12(.Item(wd5))
            End With
        Next
        tb.AcceptChanges()

        Return tb

    End Function
    ''' <summary>
    ''' Returns the same calendar day at 00:00:00 by rebuilding it from its dd/MM/yyyy text.
    ''' </summary>
    Public Function primeira_hora(ByVal wd_data As DateTime) As DateTime

        Dim wc_ As String
        Dim wd_ As DateTime

        wc_ = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        wd_ = DateTime.ParseExact(wc_, "dd/MM/yyyy", Nothing)

        Return wd_

    End Function
    ''' <summary>
    ''' Returns the same day at 23:59:59 for use as the inclusive end of a range; fractional seconds
    ''' stay 0, so a moment such as 23:59:59.5 falls after it.
    ''' </summary>
    Public Function ultima_hora(ByVal wd_data As DateTime) As DateTime

        Dim wc_ As String
        Dim wd_ As DateTime

        wc_ = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        wd_ = DateTime.ParseExact(wc_, "dd/MM/yyyy", Nothing)
        wd_ = wd_.AddHours(23)
        wd_ = wd_.AddMinutes(59)
        wd_ = wd_.AddSeconds(59)

        Return wd_

    End Function
    ''' <summary>
    ''' Sets the group caption to the region's wording for this document from stRegiao.literal_cpf;
    ''' texto_frameCNPJ does the same with literal_cnpj.
    ''' </summary>
    Public Function texto_frameCPF(ByVal fraPadrao As DevExpress.XtraEditors.GroupControl) As Object

        fraPadrao.Text = stRegiao.literal_cpf

        Return True
    End Function
    Public Function texto_frameCNPJ(ByVal fraPadrao As DevExpress.XtraEditors.GroupControl) As Object

        fraPadrao.Text = stRegiao.literal_cnpj

        Return True
    End Function
    ''' <summary>
    ''' Only region code 2 renames the state caption; other regions keep the text already on the
    ''' control.
    ''' </summary>
    Public Function texto_frameEstado(ByVal fraPadrao As DevExpress.XtraEditors.GroupControl) As Object

        If stRegiao.codigo = 2 Then
            fraPadrao.Text = "Província"
        End If

        Return True
    End Function
    ''' <summary>
    ''' Appends wc_link to a maps search address as given, without URL encoding, and asks the shell
    ''' to open it in the default browser. If the shell cannot start it, a warning dialog is shown
    ''' instead; the result is True either way.
    ''' </summary>
    Public Function abrir_mapa_google(ByVal wc_link As String) As Object

        Try
            Process.Start("http://www.google.com.br/maps?f=q&source=s_q&hl=pt-BR&geocode=&q=" & wc_link)
        Catch ex As Exception
            mensagem("Atenção", "Não foi possível abrir seu navegador.")
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Hands the two dates to frmPegaDataCompleta through the shared stPegaData structure and
    ''' copies them back only if that form sets confirma to True. Disposing the default instance
    ''' first makes the next reference create a fresh form, so it starts from the values just placed
    ''' in stPegaData rather than from its previous use.
    ''' </summary>
    Public Function aciona_data_completa(ByVal wd_data1 As DevExpress.XtraEditors.DateEdit, ByVal wd_data2 As DevExpress.XtraEditors.DateEdit) As Object

        stPegaData.inicio = wd_data1.DateTime
        stPegaData.final = wd_data2.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            wd_data1.DateTime = stPegaData.inicio
            wd_data2.DateTime = stPegaData.final
        End If

        Return True

    End Function
    ''' <summary>
    ''' Shows the calls panel on the main form according to stUsuario.datachamado: 2, 3 and 4 show
    ''' it in green, yellow and dark red, 1 and any unlisted value hide it, and 0 leaves its current
    ''' state untouched.
    ''' </summary>
    Public Function acerta_cor_chamado() As Object

        'CORES 
        Select Case stUsuario.datachamado
            Case 0
            Case 1 'SEM DATA
                frmInicial.frameChamados.Visible = False
            Case 2 'VERDE
                frmInicial.frameChamados.Visible = True
                frmInicial.frameChamados.Appearance.BackColor = Color.Green
                frmInicial.frameChamados.ForeColor = Color.White
            Case 3 'AMARELO
                frmInicial.frameChamados.Visible = True
                frmInicial.frameChamados.Appearance.BackColor = Color.Yellow
                frmInicial.frameChamados.ForeColor = Color.Black
            Case 4 'VERMELHO
                frmInicial.frameChamados.Visible = True
                frmInicial.frameChamados.Appearance.BackColor = Color.FromArgb(192, 0, 0)
                frmInicial.frameChamados.ForeColor = Color.White
            Case Else 'LIMPA
                frmInicial.frameChamados.Visible = False
        End Select

        Return True

    End Function
    ''' <summary>
    ''' Checks the local SQL Server service named MSSQLSERVER and starts it if it is stopped or
    ''' stopping. A service that is already running passes without any change. Any exception, such
    ''' as a missing service from reading Status or a refused Start, makes the function show
    ''' erro_comum and return False; the waiting form is open for the whole check.
    ''' </summary>
    Public Function verifica_SQL() As Boolean

        Dim wc As String = "MSSQLSERVER"
        Dim sc As ServiceProcess.ServiceController
        Dim wl_erro As Boolean = False

        exibir_aguardando()

        'para ver o nome de cada serviço abra o services.msc e procure na lista de serviços
        'no regedit verifique em HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services
        'ou vá nas propriedades de cada serviço e leia o nome do arquivo executável procurando o -s 
        'TENTA INICIALIZAR O SERVICO CASO ELE ESTEJA PARADO
        sc = New System.ServiceProcess.ServiceController(wc)
        Try
            ' StopPending is treated like Stopped, so a service that is still shutting down is
            ' asked to start again.
            If sc.Status.Equals(ServiceProcess.ServiceControllerStatus.Stopped) Or sc.Status.Equals(ServiceProcess.ServiceControllerStatus.StopPending) Then
                Try
                    sc.Start()
                    ' WaitForStatus gives up after the timeout and throws, which counts as an
                    ' error.
                    sc.WaitForStatus(ServiceProcess.ServiceControllerStatus.Running, TimeSpan.FromSeconds(30))
                Catch ex As Exception
                    wl_erro = True
                End Try
            End If
        Catch ex As Exception
            wl_erro = True
        End Try

        ' The waiting form is closed before the result is reported, so the error dialog is not
        ' left behind it.
        fechar_aguardando()
        If wl_erro Then
            erro_comum("Serviço SQL indisponível.")
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Shows or hides the backup warning panel on the main form. It only applies when wc_tipoacesso
    ''' is "D"; for other access types the panel is hidden. The day count is DateDiff from the last
    ''' backup to today at noon: up to 1 day hides the panel, 2 to 15 days gives a yellow panel and
    ''' more than 15 a red one, so a backup 10 days ago shows "10 DIAS SEM BACKUP" in yellow.
    ''' </summary>
    Public Function aviso_bakup_tela_inicial(ByVal wd_databackup As DateTime) As Boolean

        Dim wn_diferenca As Integer
        Dim wd_hoje As DateTime

        'VERIFICA AVISO DE BACKUP
        If wc_tipoacesso = "D" Then
            wd_hoje = data12(Today)
            wn_diferenca = DateDiff(DateInterval.Day, wd_databackup, wd_hoje)
            If wn_diferenca > 1 Then
                If wn_diferenca > 15 Then
                    frmInicial.frameBackup.Appearance.BackColor = Color.Red
                    frmInicial.frameBackup.Appearance.ForeColor = Color.White
                Else
                    frmInicial.frameBackup.Appearance.BackColor = Color.Yellow
                    frmInicial.frameBackup.Appearance.ForeColor = Color.Black
                End If
                frmInicial.frameBackup.Text = wn_diferenca & " DIAS SEM BACKUP"
                frmInicial.frameBackup.Visible = True
            Else
                frmInicial.frameBackup.Visible = False
            End If
        Else
            frmInicial.frameBackup.Visible = False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Formats a nullable value as dd/MM/yyyy; DBNull and anything IsDate rejects give an empty
    ''' string instead of an error.
    ''' </summary>
    Public Function formatdatenull(ByVal wd_dataformat As Object) As String


        If IsDBNull(wd_dataformat) Then
            Return ""
        End If

        If IsDate(wd_dataformat) Then
            Return Format(CDate(wd_dataformat), "dd/MM/yyyy")
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Turns each line feed into CR LF and expects text with bare LF line ends: a pair already
    ''' written as CR LF has its LF replaced too, so a CR LF b becomes a CR CR LF b.
    ''' </summary>
    Public Function troca_vbcr(ByVal wc_texto As String) As String

        Dim wc_ence As String

        wc_ence = wc_texto.Replace(vbLf, vbCrLf)

        Return wc_ence

    End Function

    ''' <summary>
    ''' Replaces each line feed with an HTML &lt;br&gt; tag; carriage returns are left in place.
    ''' </summary>
    Public Function troca_br(ByVal wc_texto As String) As String


        Dim wc_ence As String

        wc_ence = wc_texto.Replace(vbLf, "<br>")

        Return wc_ence

    End Function
    ''' <summary>
    ''' Counts ASCII letters and digits with regular expressions; symbols and accented letters are
    ''' neither required nor counted. With the defaults, "AbCd1234" passes: 8 characters, 2
    ''' upper-case, 2 lower-case and 4 digits. The length check runs first, so Nothing, whose Len is
    ''' 0, is rejected before any Regex call sees it.
    ''' </summary>
    Public Function ValidatePassword(pwd As String, Optional minLength As Integer = 8, Optional numUpper As Integer = 2, Optional numLower As Integer = 2, Optional numNumbers As Integer = 2) As Boolean
        Dim upper As Regex = New Regex("[A-Z]")
        Dim lower As Regex = New Regex("[a-z]")
        Dim number As Regex = New Regex("[0-9]")

        If (Len(pwd) < minLength) Then
            Return False
        End If

        If (upper.Matches(pwd).Count < numUpper) Then
            Return False
        End If

        If (lower.Matches(pwd).Count < numLower) Then
            Return False
        End If

        If (number.Matches(pwd).Count < numNumbers) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Applies the user's menu permissions to a NavBar. Administrators, cod_tipo 1, get every item
    ''' enabled. For others each item is first enabled and then disabled when its Tag, read as an
    ''' integer, matches a cod_opcao row of acesso_usuario_opcao, so that table lists the options
    ''' the user is denied. Every item Tag must convert with CInt or the loop throws.
    ''' </summary>
    Public Function liberar_bloquear_botoes(ByVal navControl As NavBarControl) As Boolean

        Dim i, j As Integer
        Dim wl_existe As Boolean

        'LIBERAÇÃO PARA ADMINISTRADOR
        If stUsuario.cod_tipo = 1 Then
            For i = 0 To navControl.Items.Count - 1
                navControl.Items(i).Enabled = True
            Next
            Return True
        End If

        'BLOQUEIO PARA USUARIO COMUM
        For i = 0 To navControl.Items.Count - 1
            navControl.Items(i).Enabled = True
            wl_existe = False
            For j = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                If CInt(navControl.Items(i).Tag) = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(j)("cod_opcao") Then
                    wl_existe = True
                    Exit For
                End If
            Next
            If wl_existe Then navControl.Items(i).Enabled = False
        Next

        Return True

    End Function
    ''' <summary>
    ''' Accordion version of the permission check. For non-administrators it visits only the
    ''' elements inside each top-level group and matches their Tags against cod_opcao in the same
    ''' way; the top-level elements themselves are not changed in that branch. The administrator
    ''' branch, in turn, enables only the top-level elements.
    ''' </summary>
    Public Function liberar_bloquear_botoes_accordion(ByVal navControl As AccordionControl) As Boolean

        Dim i, j, k As Integer
        Dim wl_existe As Boolean

        'LIBERAÇÃO PARA ADMINISTRADOR
        If stUsuario.cod_tipo = 1 Then
            For i = 0 To navControl.Elements.Count - 1
                navControl.Elements(i).Enabled = True
            Next
            Return True
        End If

        'BLOQUEIO PARA USUARIO COMUM
        For i = 0 To navControl.Elements.Count - 1
            For j = 0 To navControl.Elements(i).Elements.Count - 1
                navControl.Elements(i).Elements(j).Enabled = True
                wl_existe = False
                For k = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                    If CInt(navControl.Elements(i).Elements(j).Tag) = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(k)("cod_opcao") Then
                        wl_existe = True
                        Exit For
                    End If
                Next
                If wl_existe Then navControl.Elements(i).Elements(j).Enabled = False
            Next
        Next

        Return True

    End Function
    ''' <summary>
    ''' Ribbon version of the permission check. Items whose Tag is "EXIBIR" or empty keep the
    ''' enabled state set just before; a Nothing Tag compares equal to "" in Visual Basic and is
    ''' skipped too. Any other Tag must be numeric because it goes through CInt.
    ''' </summary>
    Public Function liberar_bloquear_botoes_ribbon(ByVal ribControl As RibbonControl) As Boolean

        Dim i, j As Integer
        Dim wl_existe As Boolean

        'LIBERAÇÃO PARA ADMINISTRADOR
        If stUsuario.cod_tipo = 1 Then
            For i = 0 To ribControl.Items.Count - 1
                ribControl.Items(i).Enabled = True
            Next
            Return True
        End If

        'BLOQUEIO PARA USUARIO COMUM
        For i = 0 To ribControl.Items.Count - 1
            ribControl.Items(i).Enabled = True
            If ribControl.Items(i).Tag <> "EXIBIR" And ribControl.Items(i).Tag <> "" Then 'EXIBIR PODE SER USADO EM MENU QUE NÃO TEM PERMISSAO AINDA
                wl_existe = False
                For j = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows.Count - 1
                    If CInt(ribControl.Items(i).Tag) = frmInicial.dsAcesso.Tables("acesso_usuario_opcao").Rows(j)("cod_opcao") Then
                        wl_existe = True
                        Exit For
                    End If
                Next
                If wl_existe Then ribControl.Items(i).Enabled = False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Builds one address line as type, street, number and optional complement: ("RUA", "DAS
    ''' FLORES", "10", "") gives "RUA DAS FLORES, 10", and a non-blank complement adds " - " and its
    ''' text.
    ''' </summary>
    Public Function monta_linha_endereco(ByVal wc_tipologradouro As String, ByVal wc_logradouro As String, ByVal wc_numero As String, ByVal wc_complemento As String) As String

        Dim wc_endereco As String = ""

        wc_endereco = Trim(wc_tipologradouro) & " " & Trim(wc_logradouro) & ", " & Trim(wc_numero)
        If Trim(wc_complemento) <> "" Then wc_endereco = wc_endereco & " - " & Trim(wc_complemento)

        Return wc_endereco

    End Function
    ''' <summary>
    ''' Extends the street line with district, city, state and postal code. Region 1 labels the code
    ''' "CEP:" and region 2 "Cod.Postal:"; for any other region code only the street part is
    ''' returned.
    ''' </summary>
    Public Function monta_linha_endereco_completo(ByVal wc_tipologradouro As String, ByVal wc_logradouro As String, ByVal wc_numero As String, ByVal wc_complemento As String, ByVal wc_bairro As String, ByVal wc_cidade As String, ByVal wc_estado As String, ByVal wc_cep As String) As String

        Dim wc_endereco As String = ""

        wc_endereco = Trim(wc_tipologradouro) & " " & Trim(wc_logradouro) & ", " & Trim(wc_numero)
        If Trim(wc_complemento) <> "" Then wc_endereco = wc_endereco & " - " & Trim(wc_complemento)
        'FRASE ENDEREÇO FINAL
        Select Case stRegiao.codigo
            Case 1
                wc_endereco = wc_endereco & " - " & Trim(wc_bairro) & " - " & Trim(wc_cidade) & " - " & Trim(wc_estado) & " - CEP: " & Trim(wc_cep)
            Case 2
                wc_endereco = wc_endereco & " - " & Trim(wc_bairro) & " - " & Trim(wc_cidade) & " - " & Trim(wc_estado) & " - Cod.Postal: " & Trim(wc_cep)
        End Select

        Return wc_endereco

    End Function
    ''' <summary>
    ''' Looks up the producer row by codprod and returns True only if its corretora column equals 1.
    ''' The first matching row decides; no match gives False.
    ''' </summary>
    Public Function produtor_corretora(ByVal wn_codprod As Integer, ByVal tbProdutores As DataTable) As Boolean

        Dim wl_ As Boolean = False
        Dim i As Integer
        Dim tbRow As DataRow

        For i = 0 To tbProdutores.Rows.Count - 1
            tbRow = tbProdutores.Rows(i)
            If tbRow.Item("codprod") = wn_codprod Then
                If tbRow.Item("corretora") = 1 Then wl_ = True
                Exit For
            End If
            tbRow = Nothing
        Next

        Return wl_

    End Function
    ''' <summary>
    ''' Portuguese month name for 1 to 12; any other number gives an empty string.
    ''' </summary>
    Public Function mes_extenso(ByVal wn_mes As Integer) As String

        Dim wc_ As String = ""

        Select Case wn_mes
            Case 1
                wc_ = "Janeiro"
            Case 2
                wc_ = "Fevereiro"
            Case 3
                wc_ = "Março"
            Case 4
                wc_ = "Abril"
            Case 5
                wc_ = "Maio"
            Case 6
                wc_ = "Junho"
            Case 7
                wc_ = "Julho"
            Case 8
                wc_ = "Agosto"
            Case 9
                wc_ = "Setembro"
            Case 10
                wc_ = "Outubro"
            Case 11
                wc_ = "Novembro"
            Case 12
                wc_ = "Dezembro"
        End Select

        Return wc_

    End Function
    ''' <summary>
    ''' "n2" uses the current culture's group and decimal separators with two decimals, so 1234.5
    ''' shows as 1.234,50 under a Brazilian culture and 1,234.50 under an English one.
    ''' </summary>
    Public Function format_decimal(ByVal wn_valor As Decimal) As String

        Dim wc_ As String

        wc_ = Format(wn_valor, "n2")

        Return wc_

    End Function
    ''' <summary>
    ''' dd/MM/yyyy built from zero-padded parts, independent of the current culture's date pattern.
    ''' </summary>
    Public Function format_data(ByVal wd_data As DateTime) As String

        Dim wc_ As String

        wc_ = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)

        Return wc_

    End Function
    ''' <summary>
    ''' Drops the time by rebuilding the date text; unlike primeira_hora, the text goes back to a
    ''' date through Visual Basic's implicit String conversion, which reads it with the current
    ''' culture.
    ''' </summary>
    Public Function data_sem_hora(ByVal wd_data As DateTime) As DateTime

        Dim wc_ As String

        Dim wd_ As DateTime
        wc_ = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        wd_ = wc_

        Return wd_

    End Function
    Public Function hora_atual() As String

        Return strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)

    End Function
    ''' <summary>
    ''' Counts the rows whose parent field equals wn_codigopai. Exactly one such row means it is the
    ''' last child, so a warning naming wc_literal is shown and True is returned to stop the delete;
    ''' zero or several rows return False with no message.
    ''' </summary>
    Public Function ultimo_registro_pai_filho(ByVal tb As DataTable, ByVal wc_nomecampopai As String, ByVal wn_codigopai As Integer, ByVal wc_literal As String) As Boolean

        Dim i, wn_qtd As Integer
        Dim row As DataRow

        wn_qtd = 0
        For i = 0 To tb.Rows.Count - 1
            row = tb.Rows(i)
            If row.Item(wc_nomecampopai) = wn_codigopai Then wn_qtd = wn_qtd + 1
            row = Nothing
        Next
        If wn_qtd = 1 Then
            mensagem("Atençao!", "Último registro para " & wc_literal & " não pode ser excluído.")
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Collects the bank accounts entered for a client that are not yet on file. Each informed row
    ''' with tipodado "B" is compared with every registered row on bank, agency and account; with no
    ''' match its data is appended to tbNova, which must already have the columns written here. Only
    ''' tbCadastradas is searched, so the same account informed twice is appended twice. cod_banco
    ''' and cod_pessoa in the informed rows become codbanco and codpessoa.
    ''' </summary>
    Public Function novas_contas(ByVal wn_codcli As Integer, ByVal tbCadastradas As DataTable,
                                 ByVal tbInformadas As DataTable, ByVal tbNova As DataTable) As Boolean

        'VERIFICA SE PODE SER INCLUIDA UMA NOVA CONTA

        Dim i, j As Integer
        Dim wl_existe As Boolean
        Dim rowinfo, rowCadast As DataRow

        'PERCORRE TODAS AS CONTAS INFORMADAS
        For i = 0 To tbInformadas.Rows.Count - 1
            rowinfo = tbInformadas.Rows(i)
            'SE FOR DO TIPO BANCO
            If rowinfo.Item("tipodado") = "B" Then
                wl_existe = False
                'VERIFICA SE JÁ ESTÁ CADASTRADA
                For j = 0 To tbCadastradas.Rows.Count - 1
                    rowCadast = tbCadastradas.Rows(j)
                    If rowinfo.Item("cod_banco") = rowCadast.Item("codbanco") And rowinfo.Item("agencia") = rowCadast.Item("agencia") And rowinfo.Item("conta") = rowCadast.Item("conta") Then
                        wl_existe = True
                        Exit For
                    End If
                Next
                'SE NÃO ESTIVER CADASTRADA INCLUI
                If Not wl_existe Then
                    tbNova.Rows.Add()
                    tbNova.Rows(tbNova.Rows.Count - 1)("codcli") = wn_codcli
                    tbNova.Rows(tbNova.Rows.Count - 1)("codbanco") = rowinfo.Item("cod_banco")
                    tbNova.Rows(tbNova.Rows.Count - 1)("agencia") = rowinfo.Item("agencia")
                    tbNova.Rows(tbNova.Rows.Count - 1)("conta") = rowinfo.Item("conta")
                    tbNova.Rows(tbNova.Rows.Count - 1)("codpessoa") = rowinfo.Item("cod_pessoa")
                    tbNova.Rows(tbNova.Rows.Count - 1)("cpfcnpj") = rowinfo.Item("cpfcnpj")
                End If
            End If
            rowinfo = Nothing
        Next
        ' AcceptChanges on both tables marks the appended and existing rows unchanged, so none of
        ' them show as pending edits afterwards.
        tbNova.AcceptChanges()
        tbCadastradas.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Card counterpart of novas_contas: informed rows with tipodado "C" are matched on ncartao
    ''' alone, and unmatched ones are appended to tbNova with the client code, cod_bandeira as
    ''' codbandeira, the card number and validade.
    ''' </summary>
    Public Function novos_cartoes(ByVal wn_codcli As Integer, ByVal tbCadastradas As DataTable,
                                  ByVal tbInformadas As DataTable, ByVal tbNova As DataTable) As Boolean

        'VERIFICA SE PODE SER INCLUIDO UM NOVO CARTÃO

        Dim i, j As Integer
        Dim wl_existe As Boolean
        Dim rowinfo, rowCadast As DataRow

        'PERCORRE TODAS AS CONTAS INFORMADAS
        For i = 0 To tbInformadas.Rows.Count - 1
            rowinfo = tbInformadas.Rows(i)
            'SE FOR DO TIPO CARTAO
            If rowinfo.Item("tipodado") = "C" Then
                wl_existe = False
                'VERIFICA SE JÁ ESTÁ CADASTRADA
                For j = 0 To tbCadastradas.Rows.Count - 1
                    rowCadast = tbCadastradas.Rows(j)
                    If rowinfo.Item("ncartao") = rowCadast.Item("ncartao") Then
                        wl_existe = True
                        Exit For
                    End If
                Next
                'SE NÃO ESTIVER CADASTRADA INCLUI
                If Not wl_existe Then
                    tbNova.Rows.Add()
                    tbNova.Rows(tbNova.Rows.Count - 1)("codcli") = wn_codcli
                    tbNova.Rows(tbNova.Rows.Count - 1)("codbandeira") = rowinfo.Item("cod_bandeira")
                    tbNova.Rows(tbNova.Rows.Count - 1)("ncartao") = rowinfo.Item("ncartao")
                    tbNova.Rows(tbNova.Rows.Count - 1)("validade") = rowinfo.Item("validade")
                End If
            End If
            rowinfo = Nothing
        Next
        tbNova.AcceptChanges()
        tbCadastradas.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Copies each row of tbNova with both agency and account filled into tbCadastradas for the
    ''' client, tagging it "INCLUSÃO AUTOMÁTICA" in obs. It reads the same columns novas_contas
    ''' writes into tbNova. Rows with a blank agency or account are skipped.
    ''' </summary>
    Public Function novas_contas_principal(ByVal wn_codcli As Integer, ByVal tbCadastradas As DataTable, ByVal tbNova As DataTable) As Boolean

        Dim i As Integer
        Dim rownova As DataRow

        'PERCORRE TODAS AS CONTAS
        For i = 0 To tbNova.Rows.Count - 1
            rownova = tbNova.Rows(i)
            If Trim(rownova.Item("agencia")) <> "" And Trim(rownova.Item("conta")) <> "" Then
                tbCadastradas.Rows.Add()
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("codcli") = wn_codcli
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("codbanco") = rownova.Item("codbanco")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("agencia") = rownova.Item("agencia")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("conta") = rownova.Item("conta")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("codpessoa") = rownova.Item("codpessoa")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("cpfcnpj") = rownova.Item("cpfcnpj")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("obs") = "INCLUSÃO AUTOMÁTICA"
            End If
            rownova = Nothing
        Next
        tbCadastradas.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Card counterpart of novas_contas_principal: rows with a non-blank ncartao are appended with
    ''' the same automatic-inclusion note.
    ''' </summary>
    Public Function novos_cartoes_principal(ByVal wn_codcli As Integer, ByVal tbCadastradas As DataTable, ByVal tbNova As DataTable) As Boolean

        Dim i As Integer
        Dim rownova As DataRow

        'PERCORRE TODAS AS CONTAS
        For i = 0 To tbNova.Rows.Count - 1
            rownova = tbNova.Rows(i)
            If Trim(rownova.Item("ncartao")) <> "" Then
                tbCadastradas.Rows.Add()
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("codcli") = wn_codcli
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("codbandeira") = rownova.Item("codbandeira")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("ncartao") = rownova.Item("ncartao")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("validade") = rownova.Item("validade")
                tbCadastradas.Rows(tbCadastradas.Rows.Count - 1)("obs") = "INCLUSÃO AUTOMÁTICA"
            End If
            rownova = Nothing
        Next
        tbCadastradas.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Writes the current settings from stDigital, stLocal and stImporta as the single row of the
    ''' dsLocal config table. verifica_nomes_pastas_digitais later reads the servidor, local and
    ''' padrao columns of row 0 from the same file. primeiraskin is always written as "NAO".
    ''' </summary>
    Public Function gravar_config() As Boolean

        Dim local As New dsLocal
        Dim rw As DataRow

        local.config.Rows.Add()
        rw = local.config.Rows(0)
        rw("servidor") = stDigital.pastadigitalservidor
        rw("local") = stDigital.pastadigitallocal
        rw("padrao") = stDigital.pastapadrao
        rw("usuario") = stLocal.usuario
        rw("combocliente") = stLocal.combocliente
        rw("arquivoimporta") = stImporta.arquivo
        rw("preview") = stDigital.preview
        rw("backup") = stLocal.backup
        rw("perguntafechar") = stLocal.perguntafechar
        rw("verificarSQL") = stLocal.verificarSQL
        rw("skin") = stLocal.skin
        rw("primeiraskin") = "NAO"
        rw = Nothing
        local.config.AcceptChanges()
        Try
            ' config.xml is overwritten in CurDir(), the process's current directory at call time.
            ' A failed write is reported with the exception's message and returns False.
            local.config.WriteXml(CurDir() & "\config.xml")
        Catch ex As Exception
            erro_comum("Não foi possível gravar config.xml. " & ex.Message)
            Return False
        End Try


        Return True

    End Function
    ''' <summary>
    ''' Steps back Day - 1 days, so the time of day is kept: 17/05/2024 14:00 gives 01/05/2024
    ''' 14:00.
    ''' </summary>
    Public Function primeiro_dia(dtDate As DateTime) As DateTime
        Dim newDate As DateTime = dtDate
        newDate = newDate.AddDays(-(newDate.Day - 1))
        Return newDate
    End Function
    ''' <summary>
    ''' Goes to the first of the next month and steps back one day, which handles month lengths and
    ''' leap years: any day of February 2024 gives 01/02, then 01/03, then 29/02 at 00:00.
    ''' </summary>
    Public Function ultimo_dia(dtDate As DateTime) As DateTime
        Dim newDate As DateTime = New DateTime(dtDate.Year, dtDate.Month, 1)
        newDate = newDate.AddMonths(1)
        newDate = newDate.AddDays(-(newDate.Day))
        Return newDate
    End Function
    ''' <summary>
    ''' "g" is the current culture's short date with short time.
    ''' </summary>
    Public Function data_completa() As String

        Dim wc As String

        wc = Format(Now, "g")

        Return wc

    End Function
    ''' <summary>
    ''' Reloads the combo items from the descricao column of every product row, in table order.
    ''' </summary>
    Public Function carrega_combo_produto_item(ByVal cbmtl As ComboBoxEdit, ByVal tbProdutos As DataTable) As Boolean

        Dim wcombo As ComboBoxItemCollection = cbmtl.Properties.Items
        Dim i As Integer

        wcombo.Clear()
        For i = 0 To tbProdutos.Rows.Count - 1
            wcombo.Add(tbProdutos.Rows(i).Item("descricao"))
        Next

        Return True

    End Function
    ''' <summary>
    ''' Adds one item per coverage row marked uso_padrao, copying its chave, is_padrao,
    ''' premio_padrao, franquia_padrao and obs_padrao values. Each add is wrapped so that a row the
    ''' item table refuses is skipped and the loop goes on with the next coverage. AcceptChanges
    ''' then marks the new items unchanged.
    ''' </summary>
    Public Function incluir_coberturas_padrao_geral(ByVal tbCobertura As DataTable, ByVal tbCoberturaItem As DataTable) As Boolean

        Dim i As Integer

        For i = 0 To tbCobertura.Rows.Count - 1
            If tbCobertura.Rows(i).Item("uso_padrao") = True Then
                Try
                    tbCoberturaItem.Rows.Add()
                    With tbCoberturaItem.Rows(tbCoberturaItem.Rows.Count - 1)
                        .Item("chavecobertura") = tbCobertura.Rows(i).Item("chave")
                        .Item("valoris") = tbCobertura.Rows(i).Item("is_padrao")
                        .Item("premio") = tbCobertura.Rows(i).Item("premio_padrao")
                        .Item("franquia") = tbCobertura.Rows(i).Item("franquia_padrao")
                        .Item("obs") = tbCobertura.Rows(i).Item("obs_padrao")
                    End With
                Catch ex As Exception
                    'CASO JÀ EXISTA UM ITEM DA COBERTURA NAO FAZ NADA, JA EXISTIR UM DATAVIEW NA TELA
                End Try
            End If
        Next
        tbCoberturaItem.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Adds the coverage on the grid's focused row to the item table for wn_chaveitem. The grid row
    ''' handle is mapped to the DataTable index with wn_linhadev, so sorting or grouping in the grid
    ''' does not pick another row. When wl_verificaduplicidade is set and a non-deleted item already
    ''' has that coverage key, a message is shown and nothing is added; wl_existe True here means
    ''' the add may go ahead. The new row stays in the Added state.
    ''' </summary>
    Public Function incluir_cobertura_geral(ByVal wl_verificaduplicidade As Boolean, ByVal wn_chaveitem As Integer, ByVal tbCobertura As DataTable, ByVal tbCoberturaItem As DataTable, ByVal grid As GridView) As Boolean


        Dim wl_existe As Boolean = True

        If wl_verificaduplicidade Then
            If verificar_chave_existe_dataset("chavecobertura", tbCoberturaItem, tbCobertura.Rows(wn_linhadev(grid)).Item("chave")) Then
                mensagem("Atenção!", "Esta cobertura já foi contratada.")
                wl_existe = False
            End If
        End If

        If wl_existe Then

            tbCoberturaItem.Rows.Add()
            With tbCoberturaItem.Rows(tbCoberturaItem.Rows.Count - 1)
                .Item("chaveitem") = wn_chaveitem
                .Item("chavecobertura") = tbCobertura.Rows(wn_linhadev(grid)).Item("chave")
                .Item("valoris") = tbCobertura.Rows(wn_linhadev(grid)).Item("is_padrao")
                .Item("premio") = tbCobertura.Rows(wn_linhadev(grid)).Item("premio_padrao")
                .Item("franquia") = tbCobertura.Rows(wn_linhadev(grid)).Item("franquia_padrao")
                .Item("obs") = tbCobertura.Rows(wn_linhadev(grid)).Item("obs_padrao")
            End With

        End If

        Return True

    End Function
    ''' <summary>
    ''' Clause counterpart of incluir_coberturas_padrao_geral, copying chave and obs_padrao of each
    ''' clause marked uso_padrao.
    ''' </summary>
    Public Function incluir_clausulas_padrao_geral(ByVal tbClausula As DataTable, ByVal tbClausulaItem As DataTable) As Boolean

        Dim i As Integer

        For i = 0 To tbClausula.Rows.Count - 1
            If tbClausula.Rows(i).Item("uso_padrao") = True Then
                Try
                    tbClausulaItem.Rows.Add()
                    With tbClausulaItem.Rows(tbClausulaItem.Rows.Count - 1)
                        .Item("chaveclausula") = tbClausula.Rows(i).Item("chave")
                        .Item("obs") = tbClausula.Rows(i).Item("obs_padrao")
                    End With
                Catch ex As Exception
                    'CASO JÀ EXISTA UM ITEM DA COBERTURA NAO FAZ NADA, JA EXISTIR UM DATAVIEW NA TELA
                End Try
            End If
        Next
        tbClausulaItem.AcceptChanges()

        Return True

    End Function
    ''' <summary>
    ''' Clause counterpart of incluir_cobertura_geral, using the grid's focused clause row and the
    ''' chaveclausula column for the duplicate check.
    ''' </summary>
    Public Function incluir_clausulas_geral(ByVal wl_verificaduplicidade As Boolean, ByVal wn_chaveitem As Integer, ByVal tbClausula As DataTable, ByVal tbClausulaItem As DataTable, ByVal grid As GridView) As Boolean


        Dim wl_existe As Boolean = True

        If wl_verificaduplicidade Then
            If verificar_chave_existe_dataset("chaveclausula", tbClausulaItem, tbClausula.Rows(wn_linhadev(grid)).Item("chave")) Then
                mensagem("Atenção!", "Esta cobertura já foi contratada.")
                wl_existe = False
            End If
        End If

        If wl_existe Then

            tbClausulaItem.Rows.Add()
            With tbClausulaItem.Rows(tbClausulaItem.Rows.Count - 1)
                .Item("chaveitem") = wn_chaveitem
                .Item("chaveclausula") = tbClausula.Rows(wn_linhadev(grid)).Item("chave")
                .Item("obs") = tbClausula.Rows(wn_linhadev(grid)).Item("obs_padrao")
            End With

        End If

        Return True

    End Function
    ''' <summary>
    ''' Appends a select request to tb, which must already have these eight columns: source table,
    ''' result table, field list, up to two integer key filters and the order text.
    ''' </summary>
    Public Function inserir_pedido_select(ByVal tb As DataTable, ByVal wc_tbselect As String, ByVal wc_tbretorno As String, ByVal wc_campos As String,
                                          ByVal wc_campochave As String, ByVal wn_valorchave As Integer,
                                          ByVal wc_campochave2 As String, ByVal wn_valorchave2 As Integer,
                                          ByVal wc_tborder As String) As Boolean

        tb.Rows.Add()
        tb.Rows(tb.Rows.Count - 1)("tbselect") = wc_tbselect
        tb.Rows(tb.Rows.Count - 1)("tbretorno") = wc_tbretorno
        tb.Rows(tb.Rows.Count - 1)("campos") = wc_campos
        tb.Rows(tb.Rows.Count - 1)("campochave") = wc_campochave
        tb.Rows(tb.Rows.Count - 1)("valorchave") = wn_valorchave
        tb.Rows(tb.Rows.Count - 1)("campochave2") = wc_campochave2
        tb.Rows(tb.Rows.Count - 1)("valorchave2") = wn_valorchave2
        tb.Rows(tb.Rows.Count - 1)("tborder") = wc_tborder

        Return True

    End Function
    ''' <summary>
    ''' Reports whether two tables differ, True meaning changed. A different row count is enough;
    ''' otherwise rows and columns are compared by position using tb1's column count, so both tables
    ''' need the same column layout. Two DBNulls count as equal, one DBNull against a value as a
    ''' change.
    ''' </summary>
    Public Function verifica_alteracao_tb(ByVal tb1 As DataTable, ByVal tb2 As DataTable) As Boolean

        Dim i, j As Integer
        Dim wl_ As Boolean = False

        'VERIFICA SE REGISTROS FORAM INCLUIDOS
        If tb1.Rows.Count <> tb2.Rows.Count Then
            Return True
        End If

        'VERIFICA SE ALGUM CAMPO FOI ALTEADO , CASO TODOS OS CAMPOS SEJAM IGUAIS A wl_ CONTINUARÁ FALSE
        For i = 0 To tb1.Rows.Count - 1
            For j = 0 To tb1.Columns.Count - 1
                If IsDBNull(tb1.Rows(i).Item(j)) And IsDBNull(tb2.Rows(i).Item(j)) Then
                    Continue For
                End If
                If IsDBNull(tb1.Rows(i).Item(j)) Or IsDBNull(tb2.Rows(i).Item(j)) Then
                    Return True
                End If
                ' The <> comparison is late-bound on Object values, so numbers of different types
                ' with the same value, such as Integer 1 and Decimal 1, compare equal.
                If tb1.Rows(i).Item(j) <> tb2.Rows(i).Item(j) Then Return True
            Next
        Next


        Return False

    End Function
    ''' <summary>
    ''' Appends copies of every source row to the destination, matching columns by position. With
    ''' wl_copiaestrutura, source columns missing from the destination are added first for Int32,
    ''' String, Decimal, DateTime and Boolean; any other type returns False before rows are copied,
    ''' leaving the columns already added in place. Values are written to tbDestino.Rows(i), so the
    ''' destination must start empty for the new rows to be the ones filled.
    ''' </summary>
    Public Function transfere_dados_tb(ByVal tbOrigem As DataTable, ByVal tbDestino As DataTable, ByVal wl_copiaestrutura As Boolean) As Boolean

        Dim i, j As Integer
        Dim wl As Boolean = False

        If wl_copiaestrutura Then
            For j = 0 To tbOrigem.Columns.Count - 1
                ' Columns that already exist in the destination are left as they are, whatever
                ' their type.
                If Not tbDestino.Columns.Contains(tbOrigem.Columns.Item(j).ColumnName) Then
                    Select Case tbOrigem.Columns.Item(j).DataType.ToString
                        Case "System.Int32"
                            tbDestino.Columns.Add(tbOrigem.Columns.Item(j).ColumnName, GetType(System.Int32))
                        Case "System.String"
                            tbDestino.Columns.Add(tbOrigem.Columns.Item(j).ColumnName, GetType(System.String))
                        Case "System.Decimal"
                            tbDestino.Columns.Add(tbOrigem.Columns.Item(j).ColumnName, GetType(System.Decimal))
                        Case "System.DateTime"
                            tbDestino.Columns.Add(tbOrigem.Columns.Item(j).ColumnName, GetType(System.DateTime))
                        Case "System.Boolean"
                            tbDestino.Columns.Add(tbOrigem.Columns.Item(j).ColumnName, GetType(System.Boolean))
                        Case Else
                            Return False
                    End Select
                End If
            Next
        End If

        For i = 0 To tbOrigem.Rows.Count - 1
            tbDestino.Rows.Add()
            For j = 0 To tbOrigem.Columns.Count - 1
                tbDestino.Rows(i).Item(j) = tbOrigem.Rows(i).Item(j)
            Next
        Next

        Return True

    End Function
    ''' <summary>
    ''' Saves the grid layout to XML\&lt;form&gt;.xml under the current directory. The XML folder is
    ''' not created here, so if it is missing the save throws and False is returned. wl_mensagem
    ''' controls whether success or failure is shown to the user.
    ''' </summary>
    Public Function salvar_layout_grid(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_nomeform As String, ByVal wl_mensagem As Boolean) As Boolean

        Dim wc_fullpath = CurDir() & "\XML\" & Trim(wc_nomeform) & ".xml"

        Try
            grid.SaveLayoutToXml(wc_fullpath)
            If wl_mensagem Then
                mensagem("Atenção!", "Layout salvo com sucesso.")
            End If
            Return True
        Catch ex As Exception
            If wl_mensagem Then
                erro_comum("Não foi possível salvar o layout.")
            End If
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Restores the layout saved by salvar_layout_grid for the same form name; a missing file or
    ''' any restore error returns False.
    ''' </summary>
    Public Function carregar_layout_grid(ByVal gridDEV As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_nomeform As String) As Boolean

        Dim wc_fullpath = CurDir() & "\XML\" & Trim(wc_nomeform) & ".xml"
        Dim myFile As New FileInfo(wc_fullpath)

        If myFile.Exists = False Then
            Return False
        End If

        Try
            gridDEV.RestoreLayoutFromXml(wc_fullpath)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Deletes the saved layout file. With wl_mensagem the user is told when it is missing and
    ''' asked to confirm first; without it the file is deleted with no prompt.
    ''' </summary>
    Public Function excluir_layout_grid(ByVal wc_nomeform As String, ByVal wl_mensagem As Boolean) As Boolean

        Dim wc_fullpath = CurDir() & "\XML\" & Trim(wc_nomeform) & ".xml"
        Dim myFile As New FileInfo(wc_fullpath)

        If myFile.Exists = False Then
            If wl_mensagem Then
                mensagem("Atenção!", "Arquivo de layout não existe.")
            End If
            Return False
        End If

        If wl_mensagem Then
            If confirma("Excluir", "Pode excluir o layout ?", True) = False Then
                Return False
            End If
        End If

        Try
            myFile.Delete()
            If wl_mensagem Then
            End If
            Return True
        Catch ex As Exception
            If wl_mensagem Then
                erro_comum("Não foi possível excluir o Arquivo de layout.")
            End If
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Loops until the digital archive folder resolves. Each failed check asks whether to configure
    ''' it, and declining returns False. wl_confirma is reset to False before frmDigitalPastas
    ''' opens, so that form must set it to True for the loop to check again; otherwise False is
    ''' returned.
    ''' </summary>
    Public Function configura_pastas_digitais() As Boolean

        Do
            If verifica_nomes_pastas_digitais() Then
                Exit Do
            Else
                If confirma("Pasta Digital", "A pasta para o Arquivo Digital ainda não foi configurada ou não está acessível nesta máquina. Deseja configurar ?", True) Then
                    wl_confirma = False
                    frmDigitalPastas.ShowDialog()
                    If Not wl_confirma Then Return False
                Else
                    Return False
                End If
            End If
        Loop

        Return True

    End Function
    ''' <summary>
    ''' Resolves the digital archive folder from config.xml in the current directory. All stDigital
    ''' folder fields are reset first, so a failed or missing config leaves them empty. The server
    ''' folder is preferred when it exists; otherwise the local one is used and stDigital.local
    ''' becomes True. Any exception, such as a config row with null folder columns being assigned to
    ''' a String, returns False.
    ''' </summary>
    Public Function verifica_nomes_pastas_digitais() As Boolean

        Dim local As New dsLocal
        Dim rowLocal As DataRow

        stDigital.pastadigitalservidor = ""
        stDigital.pastadigitallocal = ""
        stDigital.pastapadrao = ""
        stDigital.pastadigital = ""
        stDigital.local = False

        Try

            Dim myFile As New FileInfo(CurDir() & "\config.xml")
            If myFile.Exists Then
                local.config.ReadXml(CurDir() & "\config.xml")
                ' Only row 0 is read; gravar_config writes exactly one row.
                rowLocal = local.config.Rows(0)
                stDigital.pastadigitalservidor = rowLocal.Item("servidor")
                stDigital.pastadigitallocal = rowLocal.Item("local")
                stDigital.pastapadrao = rowLocal.Item("padrao")
                rowLocal = Nothing
            End If

            ' DirectoryExists returns False for an empty path, so an unset server folder falls
            ' through to the local one.
            If My.Computer.FileSystem.DirectoryExists(stDigital.pastadigitalservidor) Then
                stDigital.pastadigital = stDigital.pastadigitalservidor
            Else
                If My.Computer.FileSystem.DirectoryExists(stDigital.pastadigitallocal) Then
                    stDigital.pastadigital = stDigital.pastadigitallocal
                    stDigital.local = True
                End If
            End If
            If stDigital.pastadigital = "" Then
                Return False
            End If

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Treats a table as empty when it has no columns, not when it has no rows: a table with
    ''' columns and zero rows gives False.
    ''' </summary>
    Public Function tb_Vazia(tbEntrada As DataTable) As Boolean

        Dim wl As Boolean = False
        If tbEntrada.Columns.Count = 0 Then wl = True

        Return wl

    End Function
    ''' <summary>
    ''' Opens the passed connection only when it is not already open, so repeated calls do not try
    ''' to open it twice; fechar_cn likewise closes only an open one.
    ''' </summary>
    Public Function abrir_cnSQL(ByRef localCN As SqlConnection) As Boolean

        If Not localCN.State = ConnectionState.Open Then
            localCN.Open()
        End If

        Return True

    End Function
    Public Function fechar_cn(ByRef localCN As SqlConnection) As Boolean

        If localCN.State = ConnectionState.Open Then
            localCN.Close()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Creates a web service client aimed at the global wc_cnWeb address; 0 minutes becomes 2, and
    ''' the value is used for both the send and the receive timeout. The client is returned as
    ''' Object, so callers use it late-bound or cast it.
    ''' </summary>
    Public Function criar_obj_web(ByVal wn_minutos As Integer) As Object

        If wn_minutos = 0 Then wn_minutos = 2

        Dim tbWeb As New webSyteLio.ServiceSoapClient

        tbWeb.Endpoint.Address = New EndpointAddress(wc_cnWeb)
        tbWeb.Endpoint.Binding.ReceiveTimeout = New TimeSpan(0, wn_minutos, 0)
        tbWeb.Endpoint.Binding.SendTimeout = New TimeSpan(0, wn_minutos, 0)

        Return tbWeb

    End Function
    ''' <summary>
    ''' Checks a 10-character licence number with two modulo-11 check digits. The first uses
    ''' characters 1 to 8 with weights 9 down to 2, the second characters 1 to 9 with weights 10
    ''' down to 2; total - Int(total / 11) * 11 is the remainder, and 11 minus it becomes 0 when it
    ''' is 10 or 11. For 12345678 the weighted sum is 156, 156 mod 11 = 2, so the ninth character
    ''' must be 9. Val reads a non-digit as 0.
    ''' </summary>
    Public Function Valida_licenca(ByVal licenca As String) As Boolean

        'VERIFICA SE EH LICENCA DE EMPRESA
        If Len(licenca) <> 10 Then
            Return False
        End If

        'CALCULA O PRIMEIRO DIGITO
        Dim total As Integer = 0
        Dim i As Integer
        For i = 1 To 8
            total = total + (Val(Mid(licenca, i, 1)) * (10 - i))
        Next
        Dim resto As Integer = 11 - (total - (Int(total / 11) * 11))
        Dim digitocalc As Integer
        If resto = 10 Or resto = 11 Then
            digitocalc = 0
        Else
            digitocalc = resto
        End If
        If digitocalc <> Val(Mid(licenca, 9, 1)) Then
            Return False
        End If

        'CALCULA SEGUNDO DIGITO
        total = 0
        For i = 1 To 9
            total = total + (Val(Mid(licenca, i, 1)) * (11 - i))
        Next
        resto = 11 - (total - (Int(total / 11) * 11))
        If resto = 10 Or resto = 11 Then
            digitocalc = 0
        Else
            digitocalc = resto
        End If
        If digitocalc <> Val(Mid(licenca, 10, 1)) Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Meant for a KeyPress handler: returns True for any key other than a digit or backspace, code
    ''' 8, marking it as not allowed. Code 46 is the dot, which passes the first test but is caught
    ''' by the second, so the dot is refused as well. Char.IsNumber also accepts non-ASCII digit
    ''' characters.
    ''' </summary>
    Public Function so_numeros_dev(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal mytext As DevExpress.XtraEditors.TextEdit) As Boolean

        If Char.IsNumber(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And Convert.ToInt32(mye.KeyChar) <> 46 Then
            Return True
        End If

        If mye.KeyChar = "." Then
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' Generic modulo-11 check: the first wn_tamanho characters are the base, and wn_qtd check
    ''' digits are computed one after another, each appended to the base before the next is worked
    ''' out. Weights run from the working length + 1 down to 2, and a result of 10 or 11 becomes 0.
    ''' For base 123 with one digit, 1*4 + 2*3 + 3*2 = 16, 16 mod 11 = 5 and 11 - 5 = 6, so only
    ''' "1236" passes. The length must be exactly wn_tamanho + wn_qtd.
    ''' </summary>
    Public Function Valida_Modulo_11_Geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As Boolean

        Dim total, i, resto, digitocalc, wn_fim, wn_qtdlin As Integer
        Dim wc_digito, wc_digitoprovisorio As String
        Dim wc_string_sempontos As String
        Dim wc_bap As String = ""

        wc_digitoprovisorio = Mid(wc_string, 1, wn_tamanho)

        If Len(wc_string) <> (wn_tamanho + wn_qtd) Then
            Return False
        End If

        'CALCULA DIGITO
        For wn_qtdlin = 1 To wn_qtd
            total = 0
            resto = 2
            wn_fim = Len(wc_digitoprovisorio)
            For i = 1 To wn_fim
                total = total + (Val(Mid(wc_digitoprovisorio, i, 1)) * (wn_fim + 2 - i))
            Next
            resto = 11 - (total - (Int(total / 11) * 11))
            If (resto = 10) Or (resto = 11) Then
                resto = 0
            End If
            wc_digitoprovisorio = wc_digitoprovisorio & Trim(Str(resto))
            wc_bap = wc_bap & Trim(Str(resto))
        Next

        wc_digito = wc_bap
        wc_string_sempontos = Mid(wc_string, wn_tamanho + 1, wn_qtd)
        If wc_digito <> wc_string_sempontos Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Shows the DevExpress waiting form; exceptions from the splash manager are ignored so a
    ''' display problem does not interrupt the caller.
    ''' </summary>
    Public Function exibir_aguardando() As Boolean

        Try
            SplashScreenManager.ShowForm(GetType(frmAguardando))
        Catch ex As Exception

        End Try

        Return True

    End Function
    ''' <summary>
    ''' CloseForm closes whichever splash form the manager has open, so this also closes the
    ''' start-up splash, and fechar_splash likewise closes the waiting form.
    ''' </summary>
    Public Function fechar_aguardando() As Boolean

        Try
            SplashScreenManager.CloseForm()
        Catch ex As Exception

        End Try

        Return True

    End Function
    Public Function exibir_splash() As Boolean

        Try
            SplashScreenManager.ShowForm(GetType(SplashScreen1))
        Catch ex As Exception

        End Try

        Return True

    End Function
    Public Function fechar_splash() As Boolean

        Try
            SplashScreenManager.CloseForm()
        Catch ex As Exception

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Reads the volume serial number of drive C: through WMI and returns the first result.
    ''' wc_maquina is only used when the query throws, in which case serial_hd_provisorio derives a
    ''' value from it; a query that returns no rows gives an empty string.
    ''' </summary>
    Public Function serial_hd(ByVal wc_maquina As String) As String


        Dim wc_hd As String = ""
        Dim objSW As ObjectQuery = Nothing
        Dim searchProcedure As ManagementObjectSearcher = Nothing

        Try
            ' Only the logical disk named C: is queried, so the identifier follows that drive.
            objSW = New System.Management.ObjectQuery("SELECT * FROM Win32_LogicalDisk WHERE Name = 'C:'")
            searchProcedure = New ManagementObjectSearcher(objSW)

            For Each item As ManagementObject In searchProcedure.Get()
                wc_hd = item("VolumeSerialNumber").ToString
                Exit For
            Next

        Catch ex As Exception
            wc_hd = serial_hd_provisorio(wc_maquina)
        End Try

        Return wc_hd

    End Function
    ''' <summary>
    ''' Fallback identifier derived from the machine name: it starts with "X" and adds one mapped
    ''' character per character of the trimmed upper-case name, so the same name always gives the
    ''' same result. Characters with no case of their own, such as digits, add "0", and an empty
    ''' name gives just "X".
    ''' </summary>
    Public Function serial_hd_provisorio(ByVal wc_maquina As String) As String


        Dim wn_tam, wn_tot, wn_fim As Integer
        Dim wc_serial As String = "X"
        Dim wc_letra As String


        wc_maquina = Trim(wc_maquina)
        wc_maquina = UCase(wc_maquina)
        wn_tam = Len(wc_maquina)

        wn_tot = 1
        wn_fim = wn_tam
        For wn_lin = 1 To wn_fim
            wn_tot = Len(wc_serial)
            ' The length is checked before each character is added, so at most seven characters
            ' follow the leading X and the result is never longer than 8.
            If wn_tot >= 8 Then
                Exit For
            End If
            wc_letra = Mid(wc_maquina, wn_lin, 1)
            Select Case wc_letra
                Case "A"
                    wc_serial = wc_serial & "S"
                Case "B"
                    wc_serial = wc_serial & "R"
                Case "C"
                    wc_serial = wc_serial & "Q"
                Case "D"
                    wc_serial = wc_serial & "P"
                Case "E"
                    wc_serial = wc_serial & "O"
                Case "F"
                    wc_serial = wc_serial & "N"
                Case "G"
                    wc_serial = wc_serial & "M"
                Case "H"
                    wc_serial = wc_serial & "L"
                Case "I"
                    wc_serial = wc_serial & "K"
                Case "J"
                    wc_serial = wc_serial & "J"
                Case "K"
                    wc_serial = wc_serial & "I"
                Case "L"
                    wc_serial = wc_serial & "H"
                Case "M"
                    wc_serial = wc_serial & "G"
                Case "N"
                    wc_serial = wc_serial & "F"
                Case "O"
                    wc_serial = wc_serial & "E"
                Case "P"
                    wc_serial = wc_serial & "D"
                Case "Q"
                    wc_serial = wc_serial & "C"
                Case "R"
                    wc_serial = wc_serial & "B"
                Case "S"
                    wc_serial = wc_serial & "A"
                Case "T"
                    wc_serial = wc_serial & "9"
                Case "U"
                    wc_serial = wc_serial & "8"
                Case "V"
                    wc_serial = wc_serial & "7"
                Case "X"
                    wc_serial = wc_serial & "6"
                Case "Z"
                    wc_serial = wc_serial & "5"
                Case "W"
                    wc_serial = wc_serial & "4"
                Case "Y"
                    wc_serial = wc_serial & "3"
                Case "-"
                    wc_serial = wc_serial & "2"
                Case "_"
                    wc_serial = wc_serial & "1"
                Case Else
                    wc_serial = wc_serial & "0"
            End Select
        Next

        Return wc_serial

    End Function
    ''' <summary>
    ''' Turns every dot into a space and passes the result with wn_parte to bloco_da_linha, so
    ''' dotted text such as "12.34.56" reaches it as space-separated blocks.
    ''' </summary>
    Public Function extrai_parte(ByVal wc_solicitacao As String, ByVal wn_parte As Integer) As String

        Dim wc_parte As String = ""
        Dim wn_tam As Integer = Len(wc_solicitacao)
        Dim wc_string As String = ""

        For i = 1 To wn_tam
            If Mid(wc_solicitacao, i, 1) = "." Then
                wc_string = wc_string & " "
            Else
                wc_string = wc_string & Mid(wc_solicitacao, i, 1)
            End If
        Next
        wc_parte = bloco_da_linha(wc_string, wn_parte)

        Return wc_parte

    End Function
    ''' <summary>
    ''' Returns the index of the first non-deleted row whose key column equals wn_vlchave. When no
    ''' row matches, wn_linha keeps its default 0, the same value a match in the first row gives;
    ''' find_numerolinha returns -1 instead. Deleted rows are skipped because reading their current
    ''' values throws.
    ''' </summary>
    Public Function linha_chave(ByVal wc_campochave As String, ByVal wn_vlchave As Integer, ByVal tb As DataTable) As Integer

        Dim i As Integer
        Dim tbRow As DataRow
        Dim wn_linha As Integer

        For i = 0 To tb.Rows.Count - 1
            If i <= tb.Rows.Count - 1 Then
                tbRow = tb.Rows(i)
                If Not tbRow.RowState = DataRowState.Deleted Then
                    If tbRow.Item(wc_campochave) = wn_vlchave Then
                        wn_linha = i
                        Exit For
                    End If
                End If
                tbRow = Nothing
            End If
        Next

        Return wn_linha

    End Function
    ''' <summary>
    ''' Copies the key from the first parent row into the given column of every non-deleted child
    ''' row; tbPai must hold at least one row.
    ''' </summary>
    Public Function atualizar_chave(ByVal tbFilho As DataTable, ByVal tbPai As DataTable, ByVal wc_campoFilho As String, ByVal wc_campoPai As String) As Boolean

        Dim i As Integer
        Dim tbRowFilho As DataRow

        For i = 0 To tbFilho.Rows.Count - 1
            If i <= tbFilho.Rows.Count - 1 Then
                tbRowFilho = tbFilho.Rows(i)
                If Not tbRowFilho.RowState = DataRowState.Deleted Then
                    tbRowFilho.Item(wc_campoFilho) = tbPai.Rows(0).Item(wc_campoPai)
                End If
                tbRowFilho = Nothing
            End If
        Next

        Return True

    End Function
    Public Function cmstring_ordem(ByVal wc_nometabela As String, ByVal wc_campochave As String, ByVal wc_varwhere1 As String, ByVal wc_varwhere2 As String) As String

        Dim wc As String = ""

        wc = wc & "update " & wc_nometabela & " set ordem="
        wc = wc & "(select top 1 ordem+1 from " & wc_nometabela & " "
        If wc_varwhere1 <> "" Then
            wc = wc & "where " & wc_varwhere1 & "=@p" & wc_varwhere1 & " "
        End If
        ' The second filter is joined with and, so it only forms valid SQL when the first filter
        ' is also given.
        If wc_varwhere2 <> "" Then
            wc = wc & "and " & wc_varwhere2 & "=@p" & wc_varwhere2 & " "
        End If
        wc = wc & "order by ordem desc) "
        wc = wc & "where " & wc_campochave & "=(select max(" & wc_campochave & ") from " & wc_nometabela & ")"

        Return wc

    End Function
    ''' <summary>
    ''' True when a non-deleted row has the given integer in the key column; deleted rows are
    ''' skipped because their current values cannot be read.
    ''' </summary>
    Public Function verificar_chave_existe_dataset(ByVal wc_nomecampochave As String, ByVal tb As DataTable, ByVal wn_campocompara As Integer) As Boolean

        Dim i As Integer
        Dim row As DataRow
        Dim wl_ As Boolean = False

        For i = 0 To tb.Rows.Count - 1
            If i <= tb.Rows.Count - 1 Then
                row = tb.Rows(i)
                If Not row.RowState = DataRowState.Deleted Then
                    If row.Item(wc_nomecampochave) = wn_campocompara Then
                        wl_ = True
                        Exit For
                    End If
                End If
                row = Nothing
            End If
        Next

        Return wl_

    End Function
    ''' <summary>
    ''' Deletes every row whose key equals the key of the grid's focused row, not only that one row.
    ''' Rows that were already in the table stay as Deleted until AcceptChanges or an update, while
    ''' rows added since the last AcceptChanges disappear at once. Any exception, such as a missing
    ''' column, shows a message and returns False.
    ''' </summary>
    Public Function excluir_linha_dataset(ByVal griddev As GridView, ByVal wc_nomecampochave As String, ByVal tb As DataTable) As Boolean

        Dim i As Integer
        Dim tbRow As DataRow
        Dim wn_chave As Integer

        If Not linha_valida(griddev) Then
            Return False
        End If

        Try
            wn_chave = griddev.GetFocusedRowCellValue(wc_nomecampochave)

            ' Delete removes rows in the Added state from Rows outright, so the count can shrink
            ' inside this loop. Walking backwards keeps the indexes still to be visited valid.
            For i = tb.Rows.Count - 1 To 0 Step -1
                If i <= tb.Rows.Count - 1 Then
                    tbRow = tb.Rows(i)
                    If Not tbRow.RowState = DataRowState.Deleted Then
                        If tbRow.Item(wc_nomecampochave) = wn_chave Then
                            tbRow.Delete()
                        End If
                    End If
                    tbRow = Nothing
                End If
            Next

            Return True

        Catch ex As Exception
            mensagem("Atenção!", "Não foi possível excluir a linha selecionada.")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Deletes the focused row's data-source row and calls AcceptChanges on the whole table, so the
    ''' row is removed rather than marked Deleted and every other pending change in the table is
    ''' accepted too.
    ''' </summary>
    Public Function excluir_linha_dataset_accept(ByVal griddev As GridView, ByVal tb As DataTable) As Boolean

        If Not linha_valida(griddev) Then
            Return False
        End If

        tb.Rows(wn_linhadev(griddev)).Delete()
        tb.AcceptChanges()
        Return True

    End Function
    Public Function expandir_grid(ByVal gc As DevExpress.XtraGrid.GridControl, ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView) As Object

        gc.RefreshDataSource()
        gv.ExpandAllGroups()

        Return True

    End Function
    ''' <summary>
    ''' Lookup family: each scans the rows in order and returns the named column of the first row
    ''' whose search column equals the value, or a default when nothing matches: "" here, 0 for the
    ''' Decimal and Integer versions, False for the Boolean one.
    ''' </summary>
    Public Function find_dataset(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As String

        Dim i As Integer
        Dim wc_ As String = ""

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wc_ = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next

        Return wc_

    End Function
    Public Function find_dataset_dec(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Decimal

        Dim i As Integer
        ' The value is held as a Decimal.
        Dim wn_ As Decimal = 0

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wn_ = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next

        Return wn_

    End Function
    Public Function find_dataset_int(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Integer

        Dim i As Integer
        Dim wn_ As Integer = 0

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wn_ = CInt(.Item(wc_camporetorno))
                    Exit For
                End If
            End With
        Next

        Return wn_

    End Function
    ''' <summary>
    ''' Searches by text but returns an Integer through CInt, so the return column must hold a
    ''' number.
    ''' </summary>
    Public Function find_dataset_string(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As Integer

        Dim i As Integer
        Dim wn_ As Integer = 0

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wc_valor Then
                    wn_ = CInt(.Item(wc_camporetorno))
                    Exit For
                End If
            End With
        Next

        Return wn_

    End Function
    Public Function find_dataset_boolean(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Boolean

        Dim i As Integer
        Dim wl_ As Boolean = False

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wl_ = CBool(.Item(wc_camporetorno))
                    Exit For
                End If
            End With
        Next

        Return wl_

    End Function
    ''' <summary>
    ''' Returns the index of the first row whose search column equals wn_valor, or -1 when there is
    ''' none.
    ''' </summary>
    Public Function find_numerolinha(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wn_valor As Integer) As Integer

        Dim i As Integer
        Dim wn_ As Integer = -1

        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wn_ = i
                    Exit For
                End If
            End With
        Next

        Return wn_

    End Function
    ''' <summary>
    ''' Resets the street-type combo to a fixed list of abbreviations, in this order.
    ''' </summary>
    Public Function carrega_combo_tipo_logradouro(ByVal cbmtl As ComboBoxEdit) As Boolean

        Dim wcombo As ComboBoxItemCollection = cbmtl.Properties.Items
        wcombo.Clear()

        wcombo.Add("RUA")
        wcombo.Add("AV")
        wcombo.Add("EST")
        wcombo.Add("TV")
        wcombo.Add("AL")
        wcombo.Add("PÇA")
        wcombo.Add("PQ")
        wcombo.Add("QUADRA")

        wcombo = Nothing

        Return True

    End Function
    ''' <summary>
    ''' Shows an informational dialog. frmMensagem takes its title, body and colour from these
    ''' module variables rather than from parameters, so they are set before ShowDialog.
    ''' </summary>
    Public Function mensagem(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean

        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        frmMensagem.ShowDialog()

        Return True

    End Function
    ''' <summary>
    ''' Asks a yes/no question through frmConfirma. wl_mensagem_confirma is cleared first, so any
    ''' way of closing the dialog other than the form setting it to True counts as No. With
    ''' wl_perguntar False no dialog appears and the answer is True.
    ''' </summary>
    Public Function confirma(ByVal wc_titulo As String, ByVal wc_corpo As String, ByVal wl_perguntar As Boolean) As Boolean

        If wl_perguntar Then
            wc_mensagem_corpo = wc_corpo
            wc_mensagem_titulo = wc_titulo
            wl_mensagem_confirma = False
            wc_mensagem_cor = "azul"
            frmConfirma.ShowDialog()
            Return wl_mensagem_confirma
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Red error dialog; the waiting form is closed first so the modal message is not left behind
    ''' it.
    ''' </summary>
    Public Function erro_comum(ByVal wc_corpo As String) As Boolean

        fechar_aguardando()
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        wc_mensagem_corpo = wc_corpo
        frmMensagem.ShowDialog()

        Return True

    End Function
    ''' <summary>
    ''' Converts the focused row handle to the index in the underlying DataTable. Grid handles
    ''' follow the displayed order, which changes with sorting and grouping, so code that indexes
    ''' DataTable.Rows goes through this; the delete helpers call linha_valida before using it.
    ''' </summary>
    Public Function wn_linhadev(ByVal griddev As GridView) As Integer
        Return griddev.GetDataSourceRowIndex(griddev.FocusedRowHandle)
    End Function
    ''' <summary>
    ''' Opens the shared connection cn only when it is not already open; the result is always True.
    ''' </summary>
    Public Function abrir_cn() As Object

        If Not cn.State = ConnectionState.Open Then
            cn.Open()
        End If

        Return True

    End Function
    ''' <summary>
    ''' False for an empty grid or a negative focused handle; DevExpress uses negative handles for
    ''' group rows and the invalid handle, which have no single data row.
    ''' </summary>
    Public Function linha_valida(ByVal griddev As GridView) As Boolean

        If griddev.RowCount = 0 Then
            Return False
        End If

        If griddev.FocusedRowHandle < 0 Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Makes sure the DataSet holds a table with this name and no rows: an existing table is
    ''' cleared but keeps its columns, otherwise a new table without columns is added.
    ''' </summary>
    Public Function criar_tabela(ByVal wc_nometabela As String, ByVal dsAux As DataSet) As Boolean

        Dim tb As DataTable

        If dsAux.Tables.Contains(wc_nometabela) Then
            dsAux.Tables(wc_nometabela).Clear()
        Else
            tb = New DataTable
            tb.TableName = wc_nometabela
            dsAux.Tables.Add(tb)
        End If

        Return True

    End Function
    ''' <summary>
    ''' Deletes the address row held in the global stEnderecoLinha after confirmation; AcceptChanges
    ''' on tbEndereco then removes it outright, so tbEndereco must be the table that owns that row.
    ''' </summary>
    Public Function excluir_endereco(ByVal tbEndereco As DataTable) As Boolean

        If confirma("Excluir", "Pode excluir endereço " & Trim(stEnderecoLinha.Item("endereco")) & " ?", True) Then
            stEnderecoLinha.Delete()
            tbEndereco.AcceptChanges()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Same as excluir_endereco for the phone row held in stFoneLinha.
    ''' </summary>
    Public Function excluir_fone(ByVal tbFone As DataTable) As Boolean

        If confirma("Excluir", "Pode excluir telefone " & Trim(stFoneLinha.Item("fone")) & " ?", True) Then
            stFoneLinha.Delete()
            tbFone.AcceptChanges()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Same as excluir_endereco for the contact row held in stInternetLinha.
    ''' </summary>
    Public Function excluir_internet(ByVal tbInternet As DataTable) As Boolean

        If confirma("Excluir", "Pode excluir contato " & Trim(stInternetLinha.Item("internet")) & " ?", True) Then
            stInternetLinha.Delete()
            tbInternet.AcceptChanges()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Validates a CNPJ, including the form whose first 12 positions may hold letters. Punctuation
    ''' is stripped after upper-casing, so formatted and lower-case input are accepted. Each
    ''' character counts as its character code minus 48; the weighted sum mod 11 gives a check digit
    ''' of 0 when the remainder is below 2 and 11 minus the remainder otherwise, so a remainder of 3
    ''' gives 8.
    ''' </summary>
    Public Function Valida_CNPJ(CNPJ As String) As Boolean
        If String.IsNullOrWhiteSpace(CNPJ) Then
            Return False
        End If

        ' Remove caracteres não permitidos (pontos, barras, hífens etc.)
        Dim s As String = Regex.Replace(CNPJ.ToUpper(), "[^A-Z0-9]", "")

        ' Verifica formato: tem que ter exatamente 14 caracteres
        If s.Length <> 14 Then
            Return False
        End If

        ' Aceita apenas letras A–Z (maiúsculas) e números 0–9 nas primeiras 12 posições
        If Not Regex.IsMatch(s, "^[A-Z0-9]{12}\d{2}$") Then
            Return False
        End If

        ' Separa os 12 primeiros caracteres (valores alfanuméricos) e os 2 últimos (dígitos verificadores)
        Dim baseStr As String = s.Substring(0, 12)
        Dim verifDigits As String = s.Substring(12, 2)

        ' Pesos para o cálculo dos dígitos verificadores (1º e 2º DV)
        Dim pesos1 As Integer() = {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
        Dim pesos2 As Integer() = {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}

        ' Calcula o primeiro dígito verificador (DV1)
        Dim somaParcelas As Integer = 0
        For i As Integer = 0 To 11
            ' Converte o caracter no seu valor numérico; letras “A”=17, “B”=18, ..., “Z”=42
            Dim valorAsc As Integer = Asc(baseStr(i)) - 48
            somaParcelas += valorAsc * pesos1(i)
        Next
        Dim resto1 As Integer = somaParcelas Mod 11
        Dim dv1 As Integer = If(resto1 < 2, 0, 11 - resto1)

        ' Calcula o segundo dígito verificador (DV2)
        somaParcelas = 0
        ' The second check digit is computed over the 12 base characters followed by the first
        ' check digit, with a weight list one entry longer.
        Dim stringComDv1 As String = baseStr & dv1.ToString()
        For i As Integer = 0 To 12
            Dim valorAsc As Integer = Asc(stringComDv1(i)) - 48
            somaParcelas += valorAsc * pesos2(i)
        Next
        Dim resto2 As Integer = somaParcelas Mod 11
        Dim dv2 As Integer = If(resto2 < 2, 0, 11 - resto2)

        ' Compara os DVs calculados com os DVs da string
        Return (verifDigits = dv1.ToString() & dv2.ToString())
    End Function
    ''' <summary>
    ''' Validates a CPF typed in the masked 000.000.000-00 layout: the next line keeps positions
    ''' 1-3, 5-7, 9-11 and 13-14, dropping the separators. Unmasked input loses characters there, so
    ''' "12345678901" becomes the 9 characters 123567901 and fails the length check. Region code 2
    ''' skips the check and always returns True.
    ''' </summary>
    Public Function Valida_CPF(ByVal CPF As String) As Boolean

        If stRegiao.codigo = 2 Then Return True 'ANGOLA NÃO VALIDA CPF

        CPF = Mid(CPF, 1, 3) & Mid(CPF, 5, 3) & Mid(CPF, 9, 3) & Mid(CPF, 13, 2)

        'VERIFICA SE EH CPF
        If Len(CPF) <> 11 Then
            Return False
        End If

        'CALCULA PRIMEIRO DIGITO
        Dim total As Integer = 0
        Dim i As Integer
        For i = 1 To 9
            total = total + (Val(Mid(CPF, i, 1)) * (11 - i))
        Next
        Dim resto As Integer = 11 - (total - (Int(total / 11) * 11))
        Dim digitocalc As Integer
        If resto = 10 Or resto = 11 Then
            digitocalc = 0
        Else
            digitocalc = resto
        End If
        If digitocalc <> Val(Mid(CPF, 10, 1)) Then
            Return False
        End If

        'CALCULA SEGUNDO DIGITO
        total = 0
        For i = 1 To 10
            total = total + (Val(Mid(CPF, i, 1)) * (12 - i))
        Next
        resto = 11 - (total - (Int(total / 11) * 11))
        If resto = 10 Or resto = 11 Then
            digitocalc = 0
        Else
            digitocalc = resto
        End If
        If digitocalc <> Val(Mid(CPF, 11, 1)) Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Left-pads the number with zeros to wn_len characters: strzeron(7, 2) gives "07" and
    ''' strzeron(2024, 4) gives "2024". Str puts a leading space before positive numbers, which is
    ''' why its result is trimmed before measuring. The padded text is returned as Object.
    ''' </summary>
    Public Function strzeron(ByVal wc_var As Integer, ByVal wn_len As Byte) As Object

        Dim wc As String = ""
        Dim wn_tot As Byte

        wn_tot = wn_len - Len(Trim(Str(wc_var)))
        For wn_tot = 1 To wn_len - Len(Trim(Str(wc_var)))
            wc = wc & "0"
        Next
        wc = wc & Trim(wc_var)

        Return wc

    End Function
    ''' <summary>
    ''' Builds a random serial from a new GUID: the 32 hex digits of format N are upper-cased, the
    ''' first 28 are kept and split into seven groups of four joined by six hyphens, giving 34
    ''' characters.
    ''' </summary>
    Public Function GetSerialNumber() As String
        ' Gera um GUID (16 bytes) e transforma em hexadecimal caixa alta
        Dim novoGuid As Guid = Guid.NewGuid()
        Dim hex32 As String = novoGuid.ToString("N").ToUpper() ' 32 caracteres

        ' Formata em 7 blocos com hífen no formato: XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX
        Dim serial As String = hex32.Substring(0, 28).ToUpper()

        ' Adiciona um hífen após cada 4 caracteres
        Dim formattedSerial As String = ""
        Dim j As Integer = 0
        For i As Integer = 0 To 27 Step 4
            ' pega blocos de 4
            formattedSerial &= serial.Substring(i, 4)
            ' j counts the groups already written; a hyphen follows each of the first six, so none
            ' trails the seventh.
            If j < 6 Then
                formattedSerial &= "-"
            End If
            j += 1
        Next
        serial = formattedSerial

        Return serial
    End Function
    ''' <summary>
    ''' Writes a money amount in Portuguese words. The cents are the fraction times 100, rounded,
    ''' and the whole part is spelled by getInteger: 1250.75 gives "Mil, Duzentos e Cinquenta Reais
    ''' e Setenta e Cinco Centavos". Region 1 uses Real and Centavo, region 2 Kwanza and Cêntimo,
    ''' with the singular for exactly 1; any other region, or an exception, gives an empty string.
    ''' </summary>
    Public Function Extenso(number As Decimal) As String
        Select Case stRegiao.codigo
            Case 1

                Try
                    ' MidpointRounding.ToEven sends a half cent to the even neighbour, so a
                    ' fraction of 0.125 gives 12.5 and then 12 cents.
                    Dim Centavos As Integer = Decimal.ToInt32(Math.Round(((number - Int(number)) * 100), MidpointRounding.ToEven))
                    number = Int(number)
                    If Centavos > 0 Then
                        If number = 1 Then
                            Return "Um Real e " + Trim(getDecimal(Centavos)) + IIf(Centavos = 1, " Centavo", " Centavos")
                        Else
                            Return Trim(getInteger(number)) + " Reais e " + Trim(getDecimal(Centavos)) + IIf(Centavos = 1, " Centavo", " Centavos")
                        End If
                    Else
                        If number = 1 Then
                            Return "Um Real"
                        Else
                            Return Trim(getInteger(number)) + " Reais"
                        End If
                    End If
                Catch ex As Exception
                    Return ""
                End Try

            Case 2

                Try
                    Dim Centavos As Integer = Decimal.ToInt32(Math.Round(((number - Int(number)) * 100), MidpointRounding.ToEven))
                    number = Int(number)
                    If Centavos > 0 Then
                        If number = 1 Then
                            Return "Um Kwanza e " + Trim(getDecimal(Centavos)) + IIf(Centavos = 1, " Cêntimo", " Cêntimos")
                        Else
                            Return Trim(getInteger(number)) + " Kwanzas e " + Trim(getDecimal(Centavos)) + IIf(Centavos = 1, " Cêntimo", " Cêntimos")
                        End If
                    Else
                        If number = 1 Then
                            Return "Um Kwanza"
                        Else
                            Return Trim(getInteger(number)) + " Kwanzas"
                        End If
                    End If
                Catch ex As Exception
                    Return ""
                End Try

        End Select

        Return ""

    End Function

    ''' <summary>
    ''' Spells 0 to 99 for the cents; units and teens come from the first array, tens from the
    ''' second, joined with "e": 45 gives "Quarenta e Cinco" plus trailing spaces that Extenso
    ''' trims. 0 and anything above 99 give an empty string.
    ''' </summary>
    Public Function getDecimal(number As Byte) As String
        Try
            Select Case number
                Case 0
                    Return ""
                Case 1 To 19
                    Dim array As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return array(number - 1) + " "
                Case 20 To 99
                    Dim array As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    If number Mod 10 = 0 Then
                        ' number \ 10 - 2 indexes the tens array because it starts at twenty: 70
                        ' gives 7 - 2 = 5, "Setenta".
                        Return array(number \ 10 - 2) + " "
                    Else
                        Return array((number \ 10) - 2) + " e " + getDecimal(number Mod 10) + " "
                    End If
                Case Else

                    Return ""
            End Select

        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Spells a whole number recursively, splitting off billions, millions, thousands, hundreds and
    ''' tens and spelling each part with the same function. Remainders up to 100 are joined with " e
    ''' ", larger ones with ", ": 1250 gives "Mil, " + getInteger(250) = "Mil, Duzentos e Cinquenta
    ''' ". Negative input is spelled as its absolute value after a "-", 0 gives an empty string, and
    ''' any exception also gives an empty string.
    ''' </summary>
    Public Function getInteger(number As Decimal) As String
        Try
            number = Int(number)
            Select Case number
                Case Is < 0
                    Return "-" + getInteger(Decimal.Negate(number))
                Case Is = 0
                    Return ""
                Case 1 To 19
                    Dim array As String() = {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    Return array(Decimal.ToInt32(number - 1)) + " "
                Case 20 To 99
                    Dim array As String() = {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", "Noventa"}
                    Dim num As Integer = 10
                    If number Mod num = 0 Then
                        Return (array((Decimal.ToInt64(number) \ num) - 2)) + " "
                    Else
                        Return array((Decimal.ToInt64(number) \ num) - 2) + " e " + getInteger(number Mod 10)
                    End If
                ' 100 alone is "Cem"; from 101 the hundreds use the Cento form, so 150 gives
                ' "Cento e Cinquenta ".
                Case Is = 100
                    Return "Cem "
                Case 101 To 999
                    Dim array As String() = {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", "Setecentos", "Oitocentos", "Novecentos"}
                    Dim num As Integer = 100
                    If number Mod num = 0 Then
                        Return array(Decimal.ToInt64(number \ num) - 1) + " "
                    Else
                        Return array(Decimal.ToInt64(number \ num) - 1) + " e " + getInteger(number Mod num)
                    End If
                ' 1000 to 1999 say "Mil" without a count; from 2000 the thousands count is spelled
                ' first, so 3005 gives getInteger(3) + "Mil e " + getInteger(5) = "Três Mil e
                ' Cinco ".
                Case 1000 To 1999
                    Select Case number Mod 1000
                        Case Is = 0
                            Return "Mil"
                        Case Is <= 100
                            Return "Mil e " + getInteger(number Mod 1000)
                        Case Else
                            Return "Mil, " + getInteger(number Mod 1000)
                    End Select
                Case 2000 To 999999
                    Select Case number Mod 1000
                        Case Is = 0
                            Return getInteger(number \ 1000) + "Mil"
                        Case Is <= 100
                            Return getInteger(number \ 1000) + "Mil e " + getInteger(number Mod 1000)
                        Case Else
                            Return getInteger(number \ 1000) + "Mil, " + getInteger(number Mod 1000)
                    End Select
                ' The million and billion blocks follow the thousands pattern with singular and
                ' plural words; exactly 1000000 and 1000000000 return "Um Milhão" and "Um Bilião"
                ' directly.
                Case 1000000 To 1999999
                    Select Case number Mod 1000000
                        Case Is = 0
                            Return "Um Milhão"
                        Case Is <= 100
                            Return getInteger(number \ 1000000) + "Milhão e " + getInteger(number Mod 1000000)
                        Case Else
                            Return getInteger(number \ 1000000) + "Milhão, " + getInteger(number Mod 1000000)
                    End Select
                Case 2000000 To 999999999
                    Select Case number Mod 1000000
                        Case Is = 0
                            Return getInteger(number \ 1000000) + "Milhões"
                        Case Is <= 100
                            Return getInteger(number \ 1000000) + "Milhões e " + getInteger(number Mod 1000000)
                        Case Else
                            Return getInteger(number \ 1000000) + "Milhões, " + getInteger(number Mod 1000000)
                    End Select
                Case 1000000000 To 1999999999
                    Select Case number Mod 1000000000
                        Case Is = 0
                            Return "Um Bilião"
                        Case Is <= 100
                            Return getInteger(number \ 1000000000) + "Bilião e " + getInteger(number Mod 1000000000)
                        Case Else
                            Return getInteger(number \ 1000000000) + "Bilião, " + getInteger(number Mod 1000000000)
                    End Select
                ' Everything from 2000000000 upward uses the plural and spells the billions count
                ' recursively.
                Case Else
                    Select Case number Mod 1000000000
                        Case Is = 0
                            Return getInteger(number \ 1000000000) + "Biliões"
                        Case Is <= 100
                            Return getInteger(number \ 1000000000) + "Biliões e " + getInteger(number Mod 1000000000)
                        Case Else
                            Return getInteger(number \ 1000000000) + "Biliões, " + getInteger(number Mod 1000000000)
                    End Select
            End Select

        Catch ex As Exception
            Return ""
        End Try
    End Function

End Module
