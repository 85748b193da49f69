' Saves a proposal's commission grade and its payment installments to SQL Server in one
' transaction, reading the DataSet tables ComCabec, grade, com_parcelas, com_rateio and
' SegParcelas, plus the optional clientes_contas and clientes_cartoes, by name. The single
' function builds six parameterized insert commands on one connection and enlists them all in the
' same transaction. For each grade row it writes a com_cabec header, then that header's
' com_parcelas rows with their com_rateio splits, then a run of seg_parcelas installments whose
' due dates are stepped month by month. Each header's identity, returned by scope_identity, is
' what links its child rows, so a header must always be inserted before its children. Saved bank
' accounts and cards are inserted last, and the result, success or an error message, comes back in
' a one-row table instead of as an exception.
Imports System.ServiceModel
Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Data
Imports System.Management

Partial Module webservicelocal

    ''' <summary>
    ''' Returns a retornoDataTable with exactly one row: vf becomes True only after the commit, and
    ''' mensagem carries an error text on failure. wc_registro selects the connection string and is
    ''' also passed to the error formatter. When wl_automatica is True, the com_parcelas rows of the
    ''' last grade row are flagged as automatic. ComCabec row 0 is read before any Try block, so ds
    ''' must contain it. SegParcelas needs row 0 as soon as an installment is written, and row 1 as
    ''' well when it has more than one row.
    ''' </summary>
    Public Function frmFinanceiroSeguroGrade_Salvar(ByVal wc_registro As String, wl_automatica As Boolean, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds_ret As New dsRetornoWeb.retornoDataTable

        ' The row starts with failure defaults so that every caught error path returns vf False.
        ' Only the success branch after the commit changes it.
        ds_ret.Rows.Add()
        ds_ret.Rows(0).Item("mensagem") = ""
        ds_ret.Rows(0).Item("vf") = False

        Dim sqlC_cabec As New SqlClient.SqlCommand
        sqlC_cabec.Connection = cn
        ' The trailing select runs in the same batch, so scope_identity gives the id of this
        ' header insert. ExecuteScalar returns it as cod_cabec for the child rows.
        sqlC_cabec.CommandText = "insert into com_cabec (" & _
                                        "cod_proposta," & _
                                        "cod_tipolanca," & _
                                        "qtd_parcelas," & _
                                        "dtproducao," & _
                                        "premioliquido," & _
                                        "custoapolice," & _
                                        "adicional," & _
                                        "iof," & _
                                        "fga," & _
                                        "impostoretido," & _
                                        "parcelacalculo," & _
                                        "comissaobruta," & _
                                        "desconto," & _
                                        "comissaotrab," & _
                                        "cod_dc," & _
                                        "qtd_comissao," & _
                                        "valorcomissao," & _
                                        "tipo_data," & _
                                        "tipo_segunda," & _
                                        "obs" & _
                                        ") values (" & _
                                        "@pcod_proposta," & _
                                        "@pcod_tipolanca," & _
                                        "@pqtd_parcelas," & _
                                        "@pdtproducao," & _
                                        "@ppremioliquido," & _
                                        "@pcustoapolice," & _
                                        "@padicional," & _
                                        "@piof," & _
                                        "@pfga," & _
                                        "@pimpostoretido," & _
                                        "@pparcelacalculo," & _
                                        "@pcomissaobruta," & _
                                        "@pdesconto," & _
                                        "@pcomissaotrab," & _
                                        "@pcod_dc," & _
                                        "@pqtd_comissao," & _
                                        "@pvalorcomissao," & _
                                        "@ptipo_data," & _
                                        "@ptipo_segunda," & _
                                        "@pobs" & _
                                        "); select cast(scope_identity() as int)"
        sqlC_cabec.Parameters.Add("pcod_proposta", SqlDbType.Int)
        sqlC_cabec.Parameters.Add("pcod_tipolanca", SqlDbType.Int)
        sqlC_cabec.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        sqlC_cabec.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        sqlC_cabec.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("padicional", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("piof", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pfga", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pdesconto", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pcod_dc", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pqtd_comissao", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        sqlC_cabec.Parameters.Add("ptipo_data", SqlDbType.Int)
        sqlC_cabec.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        sqlC_cabec.Parameters.Add("pobs", SqlDbType.VarChar)

        ' Most header parameters are set once here from ComCabec row 0 and keep their values
        ' across every execution in the grade loop. Only pdtproducao, pcomissaotrab and
        ' pvalorcomissao are overwritten for each grade row, so the headers of one save differ
        ' only in those three columns.
        With ds.Tables("ComCabec").Rows(0)
            sqlC_cabec.Parameters("pcod_proposta").Value = .Item("cod_proposta")
            sqlC_cabec.Parameters("pcod_tipolanca").Value = .Item("cod_tipolanca")
            sqlC_cabec.Parameters("pqtd_parcelas").Value = .Item("qtd_parcelas")
            sqlC_cabec.Parameters("ppremioliquido").Value = .Item("premioliquido")
            sqlC_cabec.Parameters("pcustoapolice").Value = .Item("custoapolice")
            sqlC_cabec.Parameters("padicional").Value = .Item("adicional")
            sqlC_cabec.Parameters("piof").Value = .Item("iof")
            sqlC_cabec.Parameters("pfga").Value = .Item("fga")
            sqlC_cabec.Parameters("pimpostoretido").Value = .Item("impostoretido")
            sqlC_cabec.Parameters("pparcelacalculo").Value = .Item("parcelacalculo")
            sqlC_cabec.Parameters("pcomissaobruta").Value = .Item("comissaobruta")
            sqlC_cabec.Parameters("pdesconto").Value = .Item("desconto")
            sqlC_cabec.Parameters("pcod_dc").Value = .Item("cod_dc")
            sqlC_cabec.Parameters("pqtd_comissao").Value = .Item("qtd_comissao")
            sqlC_cabec.Parameters("ptipo_data").Value = .Item("tipo_data")
            sqlC_cabec.Parameters("ptipo_segunda").Value = .Item("tipo_segunda")
            sqlC_cabec.Parameters("pobs").Value = .Item("obs")
        End With

        Dim sqlC_parc_trab As New SqlClient.SqlCommand
        sqlC_parc_trab.Connection = cn
        ' Also returns its new identity, which becomes cod_parcela for the rateio rows of that
        ' installment.
        sqlC_parc_trab.CommandText = "insert into com_parcelas (cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,automatica) values (@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pautomatica); select cast(scope_identity() as int)"
        sqlC_parc_trab.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sqlC_parc_trab.Parameters.Add("pcod_status", SqlDbType.Int)
        sqlC_parc_trab.Parameters.Add("pnparcela", SqlDbType.Int)
        sqlC_parc_trab.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        sqlC_parc_trab.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        sqlC_parc_trab.Parameters.Add("pcod_proposta", SqlDbType.Int)
        sqlC_parc_trab.Parameters.Add("pautomatica", SqlDbType.Bit)

        Dim sqlC_parc_trab_rateio As New SqlClient.SqlCommand
        sqlC_parc_trab_rateio.Connection = cn
        ' Each split stores both the commission installment id and the header id, so it can be
        ' found from either level.
        sqlC_parc_trab_rateio.CommandText = "insert into com_rateio (" & _
                                                    "cod_parcela," & _
                                                    "cod_produtor," & _
                                                    "rateio," & _
                                                    "vlprevisto," & _
                                                    "cod_proposta," & _
                                                    "cod_cabec" & _
                                                ") values (" & _
                                                    "@pcod_parcela," & _
                                                    "@pcod_produtor," & _
                                                    "@prateio," & _
                                                    "@pvlprevisto," & _
                                                    "@pcod_proposta," & _
                                                    "@pcod_cabec" & _
                                                ")"

        sqlC_parc_trab_rateio.Parameters.Add("pcod_parcela", SqlDbType.Int)
        sqlC_parc_trab_rateio.Parameters.Add("pcod_produtor", SqlDbType.Int)
        sqlC_parc_trab_rateio.Parameters.Add("prateio", SqlDbType.Decimal)
        sqlC_parc_trab_rateio.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        sqlC_parc_trab_rateio.Parameters.Add("pcod_proposta", SqlDbType.Int)
        sqlC_parc_trab_rateio.Parameters.Add("pcod_cabec", SqlDbType.Int)

        Dim sqlC_parc As New SqlClient.SqlCommand
        sqlC_parc.Connection = cn
        ' No identity is selected back because nothing later in the function refers to these rows.
        ' Which payment columns get real values depends on tipodado in the chosen SegParcelas row.
        sqlC_parc.CommandText = "insert into seg_parcelas (" & _
                                                "cod_proposta," & _
                                                "cod_cabec," & _
                                                "cod_status," & _
                                                "cod_formapagto," & _
                                                "cod_banco," & _
                                                "cod_bandeira," & _
                                                "cod_pessoa," & _
                                                "nparcela," & _
                                                "dtvencimento," & _
                                                "valor," & _
                                                "agencia," & _
                                                "conta," & _
                                                "cpfcnpj," & _
                                                "ncartao," & _
                                                "validade," & _
                                                "obscartao" & _
                                            ") values (" & _
                                                "@pcod_proposta," & _
                                                "@pcod_cabec," & _
                                                "@pcod_status," & _
                                                "@pcod_formapagto," & _
                                                "@pcod_banco," & _
                                                "@pcod_bandeira," & _
                                                "@pcod_pessoa," & _
                                                "@pnparcela," & _
                                                "@pdtvencimento," & _
                                                "@pvalor," & _
                                                "@pagencia," & _
                                                "@pconta," & _
                                                "@pcpfcnpj," & _
                                                "@pncartao," & _
                                                "@pvalidade," & _
                                                "@pobscartao" & _
                                            ")"
        sqlC_parc.Parameters.Add("pcod_proposta", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_cabec", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_status", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_banco", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pnparcela", SqlDbType.Int)
        sqlC_parc.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        sqlC_parc.Parameters.Add("pvalor", SqlDbType.Decimal)
        sqlC_parc.Parameters.Add("pagencia", SqlDbType.VarChar)
        sqlC_parc.Parameters.Add("pconta", SqlDbType.VarChar)
        sqlC_parc.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        sqlC_parc.Parameters.Add("pncartao", SqlDbType.VarChar)
        sqlC_parc.Parameters.Add("pvalidade", SqlDbType.VarChar)
        sqlC_parc.Parameters.Add("pobscartao", SqlDbType.VarChar)

        Dim sqlC_clientes_contas As New SqlClient.SqlCommand
        sqlC_clientes_contas.Connection = cn
        ' Runs only after all headers and installments, inside the same transaction, so a failure
        ' here also undoes everything written before it.
        sqlC_clientes_contas.CommandText = "insert into clientes_contas (" & _
                                                        "codcli," & _
                                                        "codbanco," & _
                                                        "agencia," & _
                                                        "conta," & _
                                                        "codpessoa," & _
                                                        "cpfcnpj," & _
                                                        "obs" & _
                                                    ") values (" & _
                                                        "@pcodcli," & _
                                                        "@pcodbanco," & _
                                                        "@pagencia," & _
                                                        "@pconta," & _
                                                        "@pcodpessoa," & _
                                                        "@pcpfcnpj," & _
                                                        "@pobs" & _
                                                    ")"
        sqlC_clientes_contas.Parameters.Add("pcodcli", SqlDbType.Int)
        sqlC_clientes_contas.Parameters.Add("pcodbanco", SqlDbType.Int)
        sqlC_clientes_contas.Parameters.Add("pagencia", SqlDbType.VarChar)
        sqlC_clientes_contas.Parameters.Add("pconta", SqlDbType.VarChar)
        sqlC_clientes_contas.Parameters.Add("pcodpessoa", SqlDbType.Int)
        sqlC_clientes_contas.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        sqlC_clientes_contas.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim sqlC_clientes_cartoes As New SqlClient.SqlCommand
        sqlC_clientes_cartoes.Connection = cn
        ' Cards follow the same pattern as accounts below, filtered on a non-blank card number
        ' instead of on branch and account.
        sqlC_clientes_cartoes.CommandText = "insert into clientes_cartoes (" & _
                                                        "codcli," & _
                                                        "codbandeira," & _
                                                        "ncartao," & _
                                                        "validade," & _
                                                        "obs" & _
                                                    ") values (" & _
                                                        "@pcodcli," & _
                                                        "@pcodbandeira," & _
                                                        "@pncartao," & _
                                                        "@pvalidade," & _
                                                        "@pobs" & _
                                                    ")"
        sqlC_clientes_cartoes.Parameters.Add("pcodcli", SqlDbType.Int)
        sqlC_clientes_cartoes.Parameters.Add("pcodbandeira", SqlDbType.Int)
        sqlC_clientes_cartoes.Parameters.Add("pncartao", SqlDbType.VarChar)
        sqlC_clientes_cartoes.Parameters.Add("pvalidade", SqlDbType.VarChar)
        sqlC_clientes_cartoes.Parameters.Add("pobs", SqlDbType.VarChar)

        ' Holds the current grade row's installment number, used to offset the header date.
        Dim n As Integer = 0
        ' Index of the SegParcelas row, 0 or 1, whose payment data fills the current installment.
        Dim vf_com_parcelas As Integer = 0
        ' Id of the most recently inserted header; every child row written in the same grade
        ' iteration points to it.
        Dim cod_cabec As Integer = 0
        Dim cod_parc_trab As Integer = 0

        Try
            ' Opening the connection and starting the transaction belong to the outer Try, so a
            ' failure here is reported as a connection failure and no rollback is attempted.
            abrir_cnSQL(cn)
            ' All six commands must carry this transaction because SqlClient refuses to run a
            ' command on a connection with a pending local transaction unless the command is
            ' enlisted in it.
            Dim tran As SqlClient.SqlTransaction = cn.BeginTransaction
            sqlC_cabec.Transaction = tran
            sqlC_parc_trab.Transaction = tran
            sqlC_parc_trab_rateio.Transaction = tran
            sqlC_parc.Transaction = tran
            sqlC_clientes_contas.Transaction = tran
            sqlC_clientes_cartoes.Transaction = tran
            Try
                'Grava cabec
                For w = 0 To ds.Tables("grade").Rows.Count - 1
                    n = ds.Tables("grade").Rows(w).Item("nparcela")
                    ' Reread on each pass so that every grade row starts from the original
                    ' production date, not from the previous row's shifted date.
                    Dim dtprevista As Date = ds.Tables("ComCabec").Rows(0).Item("dtproducao")
                    ' The header date is the production date moved forward n-1 months. For
                    ' example, production on 15/03 with nparcela 3 gives 15/05, and nparcela 1
                    ' keeps the production date.
                    dtprevista = dtprevista.AddMonths(n - 1)
                    sqlC_cabec.Parameters("pdtproducao").Value = data12(dtprevista)
                    sqlC_cabec.Parameters("pcomissaotrab").Value = ds.Tables("grade").Rows(w).Item("comissao")
                    sqlC_cabec.Parameters("pvalorcomissao").Value = ds.Tables("grade").Rows(w).Item("valorcomissao")
                    ' ExecuteScalar returns an Object, and the implicit conversion to Integer
                    ' yields the new header id.
                    cod_cabec = sqlC_cabec.ExecuteScalar
                    'Grava Parc Trab
                    For w2 = 0 To ds.Tables("com_parcelas").Rows.Count - 1
                        With ds.Tables("com_parcelas").Rows(w2)
                            dtprevista = .Item("dtprevista")
                            ' Each com_parcelas template date is shifted by the zero-based grade
                            ' index w, not by nparcela. For the third grade row (w = 2), a
                            ' template date of 10/04 becomes 10/06.
                            dtprevista = dtprevista.AddMonths(w)

                            sqlC_parc_trab.Parameters("pcod_cabec").Value = cod_cabec
                            sqlC_parc_trab.Parameters("pcod_status").Value = 1
                            ' Every commission installment inserted for this grade row carries the
                            ' grade's installment number and its full commission value, whatever
                            ' the template row holds.
                            sqlC_parc_trab.Parameters("pnparcela").Value = ds.Tables("grade").Rows(w).Item("nparcela")
                            sqlC_parc_trab.Parameters("pdtprevista").Value = data12(dtprevista)
                            sqlC_parc_trab.Parameters("pvlprevisto").Value = ds.Tables("grade").Rows(w).Item("valorcomissao")
                            sqlC_parc_trab.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")

                            ' Only rows created for the last grade row are flagged as automatic,
                            ' and only when wl_automatica is True. With three grade rows, the rows
                            ' from w = 2 get 1 and the rest get 0. VB's And evaluates both
                            ' operands here, which has no effect because neither has side effects.
                            If w = ds.Tables("grade").Rows.Count - 1 And wl_automatica Then
                                sqlC_parc_trab.Parameters("pautomatica").Value = 1
                            Else
                                sqlC_parc_trab.Parameters("pautomatica").Value = 0
                            End If

                            ' The new installment id is needed before the inner loop, since every
                            ' split row below refers to it.
                            cod_parc_trab = sqlC_parc_trab.ExecuteScalar

                            'Grava Rateios Trabs
                            For w3 = 0 To ds.Tables("com_rateio").Rows.Count - 1
                                With ds.Tables("com_rateio").Rows(w3)
                                    sqlC_parc_trab_rateio.Parameters("pcod_parcela").Value = cod_parc_trab
                                    sqlC_parc_trab_rateio.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                                    sqlC_parc_trab_rateio.Parameters("prateio").Value = .Item("rateio")
                                    ' Each producer's expected value is its percentage of the
                                    ' grade commission, rounded to two decimals. For example, a
                                    ' commission of 100.00 with rateio 33.33 gives 33.333, which
                                    ' is stored as 33.33. Each share is rounded on its own.
                                    sqlC_parc_trab_rateio.Parameters("pvlprevisto").Value = Math.Round(ds.Tables("grade").Rows(w).Item("valorcomissao") * .Item("rateio") / 100, 2)
                                    sqlC_parc_trab_rateio.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                                    sqlC_parc_trab_rateio.Parameters("pcod_cabec").Value = cod_cabec
                                    sqlC_parc_trab_rateio.ExecuteNonQuery()
                                End With
                            Next
                        End With
                    Next

                    ' Receives the grade installment number that offsets every seg_parcelas due
                    ' date of this grade row.
                    Dim n_seg As Integer = 0
                    ' This takes the day of the first installment's due date, or of row 1's due
                    ' date when SegParcelas has two or more rows. Below 29 no case of the
                    ' day-keeping Select matches, so only AddMonths(1) is applied.
                    Dim disp_dia_cliente As Integer = 0
                    ' Holds the text form of a rebuilt date, which ParseExact turns back into a
                    ' Date in the day-keeping cases.
                    Dim disp_data As String = ""
                    ' Runs qtd_parcelas times for every grade row, so seg_parcelas receives grade
                    ' rows times qtd_parcelas rows. When qtd_parcelas is below 1, no installment
                    ' is written for that grade row.
                    For w2 As Integer = 1 To ds.Tables("ComCabec").Rows(0).Item("qtd_parcelas")
                        If w2 = 1 Then
                            vf_com_parcelas = 0
                            ' The first installment takes both its date and its payment data from
                            ' SegParcelas row 0, whatever the row count.
                            dtprevista = ds.Tables("SegParcelas").Rows(0).Item("dtvencimento")
                            disp_dia_cliente = dtprevista.Day
                        Else
                            ' With a single SegParcelas row, every installment shares that row's
                            ' payment data and dates step from its due date. With two or more
                            ' rows, row 1 supplies installment 2 onward, and rows beyond index 1
                            ' are never read.
                            Select Case ds.Tables("SegParcelas").Rows.Count
                                Case 1
                                    vf_com_parcelas = 0
                                    ' A tipo_data of 1 keeps a calendar-month rhythm that
                                    ' preserves the due day. Any other value steps by a fixed 30
                                    ' days.
                                    If ds.Tables("ComCabec").Rows(0).Item("tipo_data") = 1 Then
                                        ' AddMonths clamps to the end of a shorter target month,
                                        ' so a due day of 30 would otherwise stay at 28 once
                                        ' February has passed. The cases below rebuild the day
                                        ' from disp_dia_cliente. With a first due date of 30/01,
                                        ' whatever day the March step lands on, case 30 turns it
                                        ' into 30/03.
                                        dtprevista = dtprevista.AddMonths(1)
                                        Select Case disp_dia_cliente
                                            Case 29
                                                If dtprevista.Month = 2 Then
                                                    dtprevista = ultimo_dia(dtprevista)
                                                Else
                                                    ' Rebuilding from text keeps the month and year
                                                    ' produced by AddMonths and forces the day to 29.
                                                    ' February is routed to ultimo_dia because the day
                                                    ' may not exist there.
                                                    disp_data = "29/" & strzeron(dtprevista.Month, 2) & "/" & strzeron(dtprevista.Year, 4)
                                                    dtprevista = Date.ParseExact(disp_data, "dd/MM/yyyy", Nothing)
                                                End If
                                            Case 30
                                                If dtprevista.Month = 2 Then
                                                    dtprevista = ultimo_dia(dtprevista)
                                                Else
                                                    ' The same rebuild applied to day 30, which exists
                                                    ' in every month except February.
                                                    disp_data = "30/" & strzeron(dtprevista.Month, 2) & "/" & strzeron(dtprevista.Year, 4)
                                                    dtprevista = Date.ParseExact(disp_data, "dd/MM/yyyy", Nothing)
                                                End If
                                            Case 31
                                                ' Day 31 always goes to ultimo_dia and is never
                                                ' rebuilt from text, because a 31 would not parse in
                                                ' the months that have 30 days.
                                                dtprevista = ultimo_dia(dtprevista)

                                        End Select
                                    Else
                                        ' Fixed 30-day steps let the day drift. For example, 10/01
                                        ' is followed by 09/02 and then 11/03 in a non-leap year.
                                        dtprevista = dtprevista.AddDays(30)
                                    End If

                                Case Else
                                    ' Every installment from here on takes its payment data from
                                    ' row 1.
                                    vf_com_parcelas = 1
                                    If w2 = 2 Then
                                        ' Installment 2 restarts from row 1's own due date instead
                                        ' of stepping from installment 1. Installments 3 and later
                                        ' step from it with the same rules as the single-row case.
                                        dtprevista = ds.Tables("SegParcelas").Rows(1).Item("dtvencimento")
                                        disp_dia_cliente = dtprevista.Day
                                    Else
                                        If ds.Tables("ComCabec").Rows(0).Item("tipo_data") = 1 Then
                                            dtprevista = dtprevista.AddMonths(1)

                                            Select Case disp_dia_cliente
                                                Case 29
                                                    If dtprevista.Month = 2 Then
                                                        dtprevista = ultimo_dia(dtprevista)
                                                    Else
                                                        disp_data = "29/" & strzeron(dtprevista.Month, 2) & "/" & strzeron(dtprevista.Year, 4)
                                                        dtprevista = Date.ParseExact(disp_data, "dd/MM/yyyy", Nothing)
                                                    End If
                                                Case 30
                                                    If dtprevista.Month = 2 Then
                                                        dtprevista = ultimo_dia(dtprevista)
                                                    Else
                                                        disp_data = "30/" & strzeron(dtprevista.Month, 2) & "/" & strzeron(dtprevista.Year, 4)
                                                        dtprevista = Date.ParseExact(disp_data, "dd/MM/yyyy", Nothing)
                                                    End If
                                                Case 31
                                                    dtprevista = ultimo_dia(dtprevista)

                                            End Select
                                        Else
                                            dtprevista = dtprevista.AddDays(30)
                                        End If
                                    End If

                            End Select

                        End If
                        ' The payment data comes from row 0 or row 1 according to vf_com_parcelas,
                        ' while the date comes from the schedule in dtprevista.
                        With ds.Tables("SegParcelas").Rows(vf_com_parcelas)
                            Dim dt As Date = dtprevista
                            n_seg = ds.Tables("grade").Rows(w).Item("nparcela") 'ATENÇÃO, AQUI ESTA QUANDO ESTA NA CONTAGEM CORRIDA SOMENTE(MAS ESTAVA ASSIM, POR ISSO VOU DEIXAR COMO ESTA)
                            ' dtprevista keeps the unshifted schedule so the next step still
                            ' starts from it, and only dt is moved nparcela-1 months. For example,
                            ' installment dates 05/02 and 05/03 with grade nparcela 2 are written
                            ' as 05/03 and 05/04.
                            dt = dtprevista.AddMonths(n_seg - 1)

                            sqlC_parc.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                            sqlC_parc.Parameters("pcod_cabec").Value = cod_cabec
                            sqlC_parc.Parameters("pcod_status").Value = 1
                            sqlC_parc.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                            ' The grade number is used here, not the loop counter w2, so all
                            ' installments of one grade row share the same nparcela.
                            sqlC_parc.Parameters("pnparcela").Value = ds.Tables("grade").Rows(w).Item("nparcela") 'SEE (MESMO COMENTAIO ACIMA)
                            sqlC_parc.Parameters("pdtvencimento").Value = data12(dt)
                            sqlC_parc.Parameters("pvalor").Value = .Item("valor")

                            ' tipodado decides which payment fields are filled: "N" fills none,
                            ' "B" the bank account fields and "C" the card fields. Any other value
                            ' matches no case, so these nine parameters keep whatever the previous
                            ' execution set.
                            Select Case .Item("tipodado")
                                ' Code columns are sent as DBNull, while text columns receive
                                ' empty strings rather than NULL.
                                Case "N"
                                    sqlC_parc.Parameters("pcod_banco").Value = DBNull.Value
                                    sqlC_parc.Parameters("pcod_pessoa").Value = DBNull.Value
                                    sqlC_parc.Parameters("pcod_bandeira").Value = DBNull.Value
                                    sqlC_parc.Parameters("pagencia").Value = ""
                                    sqlC_parc.Parameters("pconta").Value = ""
                                    sqlC_parc.Parameters("pcpfcnpj").Value = ""
                                    sqlC_parc.Parameters("pncartao").Value = ""
                                    sqlC_parc.Parameters("pvalidade").Value = ""
                                    sqlC_parc.Parameters("pobscartao").Value = ""
                                Case "B"
                                    ' Bank rows also carry cod_pessoa and cpfcnpj alongside the
                                    ' branch and account. The card fields are blanked so that
                                    ' values left from an earlier card installment do not leak in.
                                    sqlC_parc.Parameters("pcod_banco").Value = .Item("cod_banco")
                                    sqlC_parc.Parameters("pcod_pessoa").Value = .Item("cod_pessoa")
                                    sqlC_parc.Parameters("pcod_bandeira").Value = DBNull.Value
                                    sqlC_parc.Parameters("pagencia").Value = .Item("agencia")
                                    sqlC_parc.Parameters("pconta").Value = .Item("conta")
                                    sqlC_parc.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                                    sqlC_parc.Parameters("pncartao").Value = ""
                                    sqlC_parc.Parameters("pvalidade").Value = ""
                                    sqlC_parc.Parameters("pobscartao").Value = ""
                                Case "C"
                                    sqlC_parc.Parameters("pcod_banco").Value = DBNull.Value
                                    sqlC_parc.Parameters("pcod_pessoa").Value = DBNull.Value
                                    ' Only the brand code stays non-null. The bank fields are
                                    ' reset to DBNull or empty for the same reason as above.
                                    sqlC_parc.Parameters("pcod_bandeira").Value = .Item("cod_bandeira")
                                    sqlC_parc.Parameters("pagencia").Value = ""
                                    sqlC_parc.Parameters("pconta").Value = ""
                                    sqlC_parc.Parameters("pcpfcnpj").Value = ""
                                    sqlC_parc.Parameters("pncartao").Value = .Item("ncartao")
                                    sqlC_parc.Parameters("pvalidade").Value = .Item("validade")
                                    sqlC_parc.Parameters("pobscartao").Value = .Item("obscartao")
                            End Select

                            sqlC_parc.ExecuteNonQuery()

                        End With

                    Next
                Next

                ' Contains lets callers omit this table entirely, in which case the step is
                ' skipped instead of failing.
                If ds.Tables.Contains("clientes_contas") Then
                    For w = 0 To ds.Tables("clientes_contas").Rows.Count - 1
                        With ds.Tables("clientes_contas").Rows(w)
                            ' Rows with a blank branch or a blank account are skipped. Inserted
                            ' rows get a fixed obs text that marks them as added automatically.
                            If Trim(.Item("agencia")) <> "" And Trim(.Item("conta")) <> "" Then
                                sqlC_clientes_contas.Parameters("pcodcli").Value = .Item("codcli")
                                sqlC_clientes_contas.Parameters("pcodbanco").Value = .Item("codbanco")
                                sqlC_clientes_contas.Parameters("pagencia").Value = .Item("agencia")
                                sqlC_clientes_contas.Parameters("pconta").Value = .Item("conta")
                                sqlC_clientes_contas.Parameters("pcodpessoa").Value = .Item("codpessoa")
                                sqlC_clientes_contas.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                                sqlC_clientes_contas.Parameters("pobs").Value = "INCLUSÃO AUTOMÁTICA"
                                sqlC_clientes_contas.ExecuteNonQuery()
                            End If
                        End With
                    Next
                End If

                If ds.Tables.Contains("clientes_cartoes") Then
                    For w = 0 To ds.Tables("clientes_cartoes").Rows.Count - 1
                        With ds.Tables("clientes_cartoes").Rows(w)
                            ' Only rows with a non-blank card number are stored, and they get the
                            ' same fixed obs text.
                            If Trim(.Item("ncartao")) <> "" Then
                                sqlC_clientes_cartoes.Parameters("pcodcli").Value = .Item("codcli")
                                sqlC_clientes_cartoes.Parameters("pcodbandeira").Value = .Item("codbandeira")
                                sqlC_clientes_cartoes.Parameters("pncartao").Value = .Item("ncartao")
                                sqlC_clientes_cartoes.Parameters("pvalidade").Value = .Item("validade")
                                sqlC_clientes_cartoes.Parameters("pobs").Value = "INCLUSÃO AUTOMÁTICA"
                                sqlC_clientes_cartoes.ExecuteNonQuery()

                            End If
                        End With
                    Next
                End If

                ' The commit runs only after every insert above has succeeded, so a save either
                ' writes all headers, installments, splits and client rows or none of them.
                tran.Commit()
                fechar_cn(cn)

                ' Success clears mensagem and sets vf to True, the only place where vf becomes
                ' True.
                ds_ret.Rows(0).Item("mensagem") = ""
                ds_ret.Rows(0).Item("vf") = True

            Catch ex As Exception
                Try
                    ' Rolling back discards every row written so far in this call. The message is
                    ' produced by mensagem_erro_comum from the original exception text.
                    tran.Rollback()
                    fechar_cn(cn)
                    ds_ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                    ds_ret.Rows(0).Item("vf") = False
                Catch exx As Exception
                    ' Reached if the rollback, the close or the message formatting itself throws.
                    ' A fixed communication-problem message then replaces the formatted one.
                    fechar_cn(cn)
                    ds_ret.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                    ds_ret.Rows(0).Item("vf") = False
                End Try
            End Try

        Catch ex As Exception
            ' Catches failures in opening the connection, beginning the transaction or enlisting
            ' the commands, and anything the inner handler rethrows. In the first cases no
            ' transaction exists yet, so only the connection is closed.
            fechar_cn(cn)
            ds_ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds_ret.Rows(0).Item("vf") = False
        End Try

        ' Errors raised inside the Try blocks reach the caller only through this row's vf and
        ' mensagem, never as exceptions.
        Return ds_ret
    End Function

End Module
