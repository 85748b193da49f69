''' <summary>
''' Dialog that splits an amount into instalment rows and appends them to frmNotasLancar.tbTitulo.
''' On load it fills two lookup tables through carrega_dataset and takes its defaults from
''' frmNotasLancar. The amount comes from CalcEdit3 there, with a negative amount set to zero, and
''' the title location comes from tbLocalTitulo. On confirm it reads the typed title number as a
''' prefix, a separator and a suffix. numero_titulo and letra_sulfixo then build each instalment's
''' number from those parts. The form disposes itself after confirm or cancel, and also on load when
''' the lookups cannot be loaded.
''' </summary>
Public Class frmNotasLancarParcelamento
    ''' <summary>
    ''' Both tables hold codigo/descricao rows. carrega_dataset fills them and binds them to
    ''' lookConta and lookForma.
    ''' </summary>
    Dim tbFormaPagto As New DataTable
    Dim tbContaCorrente As New DataTable

    Private Sub frmNotasLancarParcelamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed or empty load closes the form before any control is filled.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


        If frmNotasLancar.CalcEdit3.Value < 0 Then
            CalcEdit3.Value = 0
        Else
            CalcEdit3.Value = frmNotasLancar.CalcEdit3.Value
        End If
        DateEdit1.DateTime = Today
        SpinEdit2.Value = 1
        SpinEdit1.Value = 1
        TextEdit1.Text = ""

        CplocaltituloBindingSource.DataSource = frmNotasLancar.tbLocalTitulo
        LookUpEdit1.EditValue = retorna_codigo_padrao_pagar(frmNotasLancar.tbLocalTitulo)

        optPredefinir.EditValue = "N"
        ' Row 0 exists here because carrega_dataset returns False when either table is empty.
        lookConta.EditValue = tbContaCorrente.Rows(0).Item("codigo")
        lookForma.EditValue = tbFormaPagto.Rows(0).Item("codigo")

        ' These lookups stay disabled while optPredefinir is "N".
        ' optPredefinir_SelectedIndexChanged is the only place that enables them.
        lookConta.Enabled = False
        lookForma.Enabled = False

    End Sub

    ''' <summary>
    ''' Fetches both tables from webservicelocal when wc_tipoacesso is "D", otherwise from the
    ''' client returned by criar_obj_web(0). It returns False on an exception or an empty table, and
    ''' the wait indicator is closed before either return.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbFormaPagto.Rows.Clear()
        tbContaCorrente.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "") 'codigo, descricao
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "") 'codigo, descricao
            Else
                Dim clVPN As New webSyteLio.ServiceSoapClient
                clVPN = criar_obj_web(0)
                tbFormaPagto = clVPN.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "") '(codigo, descricao)
                tbContaCorrente = clVPN.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "") '(codigo, descricao)
            End If
            Call fechar_aguardando()

            ' Or evaluates both sides, so an empty table of either kind fails the load.
            If tb_Vazia(tbFormaPagto) Or tb_Vazia(tbContaCorrente) Then
                Return False
            End If

            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CpformapagtoBindingSource.DataSource = tbFormaPagto

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' A negative amount from the parent was set to zero on load, so it is rejected here unless
        ' the user edits it.
        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o lançamento.")
            Exit Sub
        End If

        If LookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o LOCAL para o título.")
            Exit Sub
        End If

        Dim wd_inicio As Date = DateEdit1.EditValue
        Dim wc_parte1 As String = ""
        Dim wc_parte2 As String = ""
        Dim wc_separar As String = ""
        Dim wl_formatonumeracao As Boolean = False
        Dim wl_somentenumero As Boolean = False

        ' The first separator found wins, checked in the order / . - \. With none of these, a
        ' final "A" selects letter numbering: "100A" gives prefix "100", suffix "A" and an empty
        ' separator. Plain digits select simple counting. Other text is repeated unchanged on
        ' every row.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text <> "" Then
            If verificar_texto_existe_string(TextEdit1.Text, "/") Then
                wc_separar = "/"
            ElseIf verificar_texto_existe_string(TextEdit1.Text, ".") Then
                wc_separar = "."
            ElseIf verificar_texto_existe_string(TextEdit1.Text, "-") Then
                wc_separar = "-"
            ElseIf verificar_texto_existe_string(TextEdit1.Text, "\") Then
                wc_separar = "\"
            Else
                If Mid(TextEdit1.Text, Len(TextEdit1.Text), 1) = "A" Then
                    wc_separar = "A"
                End If
            End If

            If wc_separar <> "" Then
                If wc_separar = "A" Then
                    wc_parte1 = Mid(TextEdit1.Text, 1, Len(TextEdit1.Text) - 1)
                    wc_parte2 = "A"
                    wc_separar = ""
                    wl_formatonumeracao = True
                Else
                    wc_parte1 = conteudo_linha_antestexto(TextEdit1.Text, wc_separar, True)
                    wc_parte2 = conteudo_linha_apostexto(TextEdit1.Text, wc_separar)

                    ' A numeric suffix enables incremented numbering. A suffix that is neither
                    ' numeric nor "A" leaves the typed text unchanged on every row.
                    If IsNumeric(wc_parte2) Then
                        wl_formatonumeracao = True
                    End If

                    If wc_parte2 = "A" Then
                        wl_formatonumeracao = True
                    End If
                End If
            Else
                If IsNumeric(TextEdit1.Text) Then
                    wl_somentenumero = True
                End If
            End If
        End If

        ' Each pass appends one row to tbTitulo and fills the last row, so the rows come out in
        ' instalment order.
        For xi As Integer = 1 To CInt(SpinEdit1.Value)
            frmNotasLancar.tbTitulo.Rows.Add()
            Dim xlinha = frmNotasLancar.tbTitulo.Rows(frmNotasLancar.tbTitulo.Rows.Count - 1)
            xlinha("codigo") = 0
            xlinha("cod_nota") = 0

            If wl_formatonumeracao = False Then
                If wl_somentenumero Then
                    If xi = 1 Then
                        xlinha("titulo") = TextEdit1.Text
                    Else
                        ' The first row keeps the typed text as it is, and later rows use Val plus
                        ' an offset. So "0050" gives "0050", then 51, then 52, and the leading
                        ' zeros are lost after the first row.
                        xlinha("titulo") = Val(TextEdit1.Text) + (xi - 1)
                    End If
                Else
                    xlinha("titulo") = TextEdit1.Text
                End If
            Else
                xlinha("titulo") = numero_titulo(xi, wc_parte1, wc_parte2, wc_separar)
            End If

            xlinha("cod_local") = LookUpEdit1.EditValue
            xlinha("cod_status") = 1
            ' Later dates are built from the start date with AddMonths, which clamps to the end of
            ' a shorter month. A start on day 31 gives day 30 in a 30-day month, without drifting
            ' on the months after it.
            If xi = 1 Then
                xlinha("dtvencimento") = DateEdit1.EditValue
            Else
                xlinha("dtvencimento") = wd_inicio.AddMonths(xi - 1)
            End If

            ' Each instalment gets the total divided by the count, rounded to 2 places; the last
            ' one takes the remainder, so 100.00 over 3 gives 33.33, 33.33 and 33.34.
            If xi = CInt(SpinEdit1.Value) Then
                xlinha("vloriginal") = CalcEdit3.Value - Math.Round(CalcEdit3.Value / SpinEdit1.Value, 2) * (CInt(SpinEdit1.Value) - 1)
            Else
                xlinha("vloriginal") = Math.Round(CalcEdit3.Value / SpinEdit1.Value, 2)
            End If
            xlinha("vldesconto") = 0
            xlinha("documento") = ""
            ' The instalment number starts at SpinEdit2, which defaults to 1, and rises by one per
            ' row.
            xlinha("nparcela") = SpinEdit2.Value + (xi - 1)
            ' When not predefined, the account and payment form are stored as DBNull rather than
            ' the lookup defaults.
            If optPredefinir.EditValue = "N" Then
                xlinha("cod_cc") = DBNull.Value
                xlinha("cod_formapagto") = DBNull.Value
            Else
                xlinha("cod_cc") = lookConta.EditValue
                xlinha("cod_formapagto") = lookForma.EditValue
            End If

            xlinha = Nothing
        Next

        ' Results go back only through the rows added to tbTitulo, which the caller reads after
        ' the form closes.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' In letter mode, instalment 1 keeps "A" and later instalments take letters from
    ''' letra_sulfixo, so "100A" becomes "100A", "100B", "100C". In numeric mode the suffix is
    ''' converted to Integer and offset by parcela-1. It is then passed to strzeron with the
    ''' suffix's original length as the width. Results longer than 15 characters become "", and so
    ''' does a suffix that fails the Integer conversion.
    ''' </summary>
    Function numero_titulo(ByVal wn_parcela As Integer, ByVal wc_prefixo As String, ByVal wc_sulfixo As String, ByVal wc_separa As String) As String
        numero_titulo = ""
        If wc_sulfixo = "A" Then
            If wn_parcela = 1 Then
                numero_titulo = wc_prefixo & wc_separa & wc_sulfixo
            Else
                numero_titulo = wc_prefixo & wc_separa & letra_sulfixo(wn_parcela)
            End If
            If Len(numero_titulo) > 15 Then
                numero_titulo = ""
            End If
        Else
            Try
                Dim wn_qtdenumero As Integer = Len(wc_sulfixo)
                ' This implicit conversion throws for values outside the Integer range, and the
                ' Catch below turns that into an empty number.
                Dim wn_numero As Integer = wc_sulfixo
                If wn_parcela = 1 Then
                    numero_titulo = wc_prefixo & wc_separa & wc_sulfixo
                Else
                    wn_numero = wn_numero + wn_parcela - 1
                    numero_titulo = wc_prefixo & wc_separa & strzeron(wn_numero, CByte(wn_qtdenumero))
                End If

                If Len(numero_titulo) > 15 Then
                    numero_titulo = ""
                End If
            Catch ex As Exception
                numero_titulo = ""
            End Try
        End If
    End Function

    ''' <summary>
    ''' Maps instalments 2 to 26 onto B to Z. Any other value, 1 included, gives "", so beyond 26
    ''' numero_titulo yields the prefix and separator only.
    ''' </summary>
    Function letra_sulfixo(ByVal wn_parcela As Integer) As String
        letra_sulfixo = ""
        Select Case wn_parcela
            Case 2
                letra_sulfixo = "B"
            Case 3
                letra_sulfixo = "C"
            Case 4
                letra_sulfixo = "D"
            Case 5
                letra_sulfixo = "E"
            Case 6
                letra_sulfixo = "F"
            Case 7
                letra_sulfixo = "G"
            Case 8
                letra_sulfixo = "H"
            Case 9
                letra_sulfixo = "I"
            Case 10
                letra_sulfixo = "J"
            Case 11
                letra_sulfixo = "K"
            Case 12
                letra_sulfixo = "L"
            Case 13
                letra_sulfixo = "M"
            Case 14
                letra_sulfixo = "N"
            Case 15
                letra_sulfixo = "O"
            Case 16
                letra_sulfixo = "P"
            Case 17
                letra_sulfixo = "Q"
            Case 18
                letra_sulfixo = "R"
            Case 19
                letra_sulfixo = "S"
            Case 20
                letra_sulfixo = "T"
            Case 21
                letra_sulfixo = "U"
            Case 22
                letra_sulfixo = "V"
            Case 23
                letra_sulfixo = "W"
            Case 24
                letra_sulfixo = "X"
            Case 25
                letra_sulfixo = "Y"
            Case 26
                letra_sulfixo = "Z"
            Case Else
                letra_sulfixo = ""
        End Select
    End Function

    ''' <summary>
    ''' Only the value "N" disables the lookups, and every other option enables them, as
    ''' cmdConfirma_Click tests the same "N".
    ''' </summary>
    Private Sub optPredefinir_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPredefinir.SelectedIndexChanged
        If optPredefinir.EditValue = "N" Then
            lookConta.Enabled = False
            lookForma.Enabled = False
        Else
            lookConta.Enabled = True
            lookForma.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without adding any rows to tbTitulo.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
