' Copies an imported proposal held in VariaveisPublicas.dsImportaMemoria into the form's dsCapa
' dataset and saves it to the server. salvar_capa_importacao fills the first SegProposta row from
' the imported seguro row, using lookups on dsCapa's seguradoras and Produtos tables, then sends a
' copy of that table and writes the returned keys back into stProposta. salvar_item_importacao
' builds a one-row vehicle table and a coverage table, sends them with a proposal key, and then
' creates or updates the first SegItem row. Both methods call the local web service when
' wc_tipoacesso is "D" and a SOAP client otherwise, and both show a message and return False on
' any failure. The capa save is what sets stProposta.chave from the server reply, while the item
' save receives its proposal key as an argument.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the server reports success. An exception while mapping fields shows
    ''' the exception text, a failed call shows a fixed connection message, and a server refusal
    ''' shows the returned mensagem. Each of these returns False.
    ''' </summary>
    Public Function salvar_capa_importacao() As Boolean
        Try
            With dsCapa.Tables("SegProposta").Rows(0)
                ' The vigency dates are copied only when the import carries them, so an imported
                ' null leaves the existing dates in place.
                If Not IsDBNull(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("dtiniciovig")) Then .Item("dtiniciovig") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("dtiniciovig")
                If Not IsDBNull(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("dtfinalvig")) Then .Item("dtfinalvig") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("dtfinalvig")
                ' The proposal type is accepted only when it is non-zero and at most 3. For
                ' example, 2 is copied, while 0 or 5 leaves the current cod_tipoproposta
                ' unchanged.
                If Not IsDBNull(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipoproposta")) AndAlso VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipoproposta") <> 0 AndAlso VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipoproposta") <= 3 Then .Item("cod_tipoproposta") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipoproposta")
                ' This tests the value after the import step, which may be the earlier value if
                ' the import was skipped. Type 3 gets an endorsement code.
                If .Item("cod_tipoproposta") = 3 Then .Item("cod_tipoendosso") = retorna_codigo_endosso()
                ' The code is also kept in stImporta. A result of 0 means no insurer matched the
                ' imported SUSEP code, so the insurer and product fields are left untouched.
                VariaveisPublicas.stImporta.codseg = retorna_codigo_seguradora()
                If VariaveisPublicas.stImporta.codseg <> 0 Then
                    .Item("cod_seguradora") = VariaveisPublicas.stImporta.codseg
                    .Item("cod_produto") = retorna_codigo_produto(VariaveisPublicas.stImporta.codseg)
                End If
                ' The description is rebuilt only when the row's gerarnome flag is set and the
                ' imported descr is not blank.
                If dsCapa.Tables("SegProposta").Rows(0)("gerarnome") = True AndAlso Trim(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("descr")) <> "" Then .Item("descricaoseguro") = retorna_descricao_item_importa(VariaveisPublicas.dsImportaMemoria.seguro)
                ' nproposta is always overwritten in upper case. napolice and nendosso are
                ' replaced only when the import has non-blank text, so blank imports never erase
                ' existing numbers.
                .Item("nproposta") = UCase(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("nproposta"))
                If Trim(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("napolice")) <> "" Then
                    .Item("napolice") = Trim(UCase(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("napolice")))
                End If
                If Trim(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("nendosso")) <> "" Then
                    .Item("nendosso") = Trim(UCase(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("nendosso")))
                End If
            End With
            ' Committing pending binding edits here makes the copy taken below include them.
            SegpropostaBindingSource.EndEdit()
        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Dim tbCapa As New DataTable("capa")
        ' The server receives a detached snapshot of SegProposta. The empty "capa" table created
        ' on the line above is discarded.
        tbCapa = dsCapa.Tables("SegProposta").Copy()
        Dim chavePasta As Integer = 0
        ' For a new proposal ("N"), the folder key comes from stProposta.chave. Any other
        ' operation reads it from the row's chavepasta column.
        If VariaveisPublicas.stProposta.operacao = "N" Then
            chavePasta = VariaveisPublicas.stProposta.chave
        Else
            chavePasta = CInt(dsCapa.Tables("SegProposta").Rows(0)("chavepasta"))
        End If

        Dim conectou As Boolean = True
        Dim tbRetorno As New DataTable
        ' In both branches, any exception only clears conectou. The Finally block closes the
        ' waiting indicator even when the call throws.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = webservicelocal.dsSeguros_SalvarCapa(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stProposta.operacao, VariaveisPublicas.stProposta.cod_ramo, VariaveisPublicas.stProposta.codcli, chavePasta, VariaveisPublicas.stProposta.chave, tbCapa, VariaveisPublicas.stUsuario.codigo)
            Catch ex As Exception
                conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ' The client created with New is replaced by the object that criar_obj_web(0)
                ' returns.
                ws = CType(Rotinas.criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbRetorno = ws.dsSeguros_SalvarCapa(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stProposta.operacao, VariaveisPublicas.stProposta.cod_ramo, VariaveisPublicas.stProposta.codcli, chavePasta, VariaveisPublicas.stProposta.chave, tbCapa, VariaveisPublicas.stUsuario.codigo)
            Catch ex As Exception
                conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not conectou Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The reply's first row carries a vf success flag, a mensagem, the proposal key in
            ' codigo, and the folder key in codigo2.
            If tbRetorno.Rows(0)("vf") = False Then
                Rotinas.erro_comum(CStr(tbRetorno.Rows(0)("mensagem")))
                Return False
            Else
                VariaveisPublicas.stProposta.chavepasta = CInt(tbRetorno.Rows(0)("codigo2"))
                dsCapa.Tables("SegProposta").Rows(0)("chavepasta") = VariaveisPublicas.stProposta.chavepasta
                VariaveisPublicas.stProposta.chave = CInt(tbRetorno.Rows(0)("codigo"))
                VariaveisPublicas.stProposta.confirma = True
                ' After a first save ("N" or "NA"), the operation becomes "A", so a later save is
                ' sent as an update. The row receives its new key and is marked unchanged, and a
                ' copy is kept in tbCapaCompara. Other operations keep their state.
                Select Case VariaveisPublicas.stProposta.operacao
                    Case "N", "NA"
                        botoes_item_enable(True)
                        cmdExtraCapa.Enabled = True
                        VariaveisPublicas.stProposta.operacao = "A"
                        dsCapa.Tables("SegProposta").Rows(0)("chave") = VariaveisPublicas.stProposta.chave
                        dsCapa.Tables("SegProposta").AcceptChanges()
                        tbCapaCompara = dsCapa.Tables("SegProposta").Copy()
                End Select
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Saves the single imported vehicle item (nitem 1) under the proposal key passed in. Mapping
    ''' errors, connection failures and server refusals each show a message and return False.
    ''' </summary>
    Public Function salvar_item_importacao(ByVal wn_chaveproposta As Integer) As Boolean
        ' The columns are typed, so each imported value is converted on assignment. A value that
        ' cannot convert raises an exception, which the Catch below reports.
        Dim tbItem As New DataTable("seg_itensauto")
        tbItem.Columns.Add("descricaogeral", GetType(String))
        tbItem.Columns.Add("descricao", GetType(String))
        tbItem.Columns.Add("anofab", GetType(Integer))
        tbItem.Columns.Add("anomod", GetType(Integer))
        tbItem.Columns.Add("zero", GetType(Boolean))
        tbItem.Columns.Add("portas", GetType(Integer))
        tbItem.Columns.Add("nitem", GetType(Integer))
        tbItem.Columns.Add("placa", GetType(String))
        tbItem.Columns.Add("chassi", GetType(String))
        tbItem.Columns.Add("renavam", GetType(String))
        tbItem.Columns.Add("combustivel", GetType(Integer))
        tbItem.Columns.Add("cor", GetType(Integer))
        tbItem.Columns.Add("passageiros", GetType(Integer))
        tbItem.Columns.Add("bonus", GetType(Integer))
        tbItem.Columns.Add("tipofranquia", GetType(Integer))
        tbItem.Columns.Add("vlfranquia", GetType(Single))
        tbItem.Columns.Add("kitgas", GetType(Integer))
        tbItem.Columns.Add("rastreador", GetType(Integer))
        tbItem.Columns.Add("uso", GetType(Integer))
        tbItem.Columns.Add("licenciamento", GetType(Integer))
        tbItem.Columns.Add("valorfipe", GetType(Single))
        tbItem.Columns.Add("codigofipe", GetType(Integer))
        tbItem.Columns.Add("blindado", GetType(Boolean))
        tbItem.Columns.Add("ci", GetType(String))
        tbItem.Columns.Add("observacoes", GetType(String))
        tbItem.Columns.Add("chave_perfil", GetType(Integer))
        tbItem.Columns.Add("codigofipestring", GetType(String))

        Dim tbCoberturas As New DataTable("coberturas")
        tbCoberturas.Columns.Add("chavecobertura", GetType(Integer))
        tbCoberturas.Columns.Add("valoris", GetType(Single))

        Try
            tbItem.Rows.Add()
            With tbItem.Rows(0)
                .Item("descricaogeral") = retorna_descricao_item_importa(VariaveisPublicas.dsImportaMemoria.seguro)
                .Item("descricao") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("descr")
                .Item("anofab") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("anofab")
                .Item("anomod") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("anomod")
                .Item("zero") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("zerovf")
                .Item("portas") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("portas")
                ' Several fields get fixed values rather than imported ones: nitem, cor,
                ' licenciamento and chave_perfil are 1, valorfipe is 0, and ci and observacoes are
                ' blank.
                .Item("nitem") = 1
                .Item("placa") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("placa")
                .Item("chassi") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("chassi")
                .Item("renavam") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("renavam")
                .Item("combustivel") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("combustivel")
                .Item("cor") = 1
                .Item("passageiros") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("passageiros")
                .Item("bonus") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("bonus")
                ' The imported franchise id is mapped through the a_franquia table, with 1 used
                ' when nothing matches.
                .Item("tipofranquia") = retorna_codigo_franquia(CInt(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipofranquia")))
                .Item("vlfranquia") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("vlfranquia")
                .Item("kitgas") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("kitgas")
                .Item("rastreador") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("rastreador")
                ' A tipouso of exactly "TAXI" gives uso 3. Any other text gives 1.
                .Item("uso") = IIf(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("tipouso") = "TAXI", 3, 1)
                .Item("licenciamento") = 1
                .Item("valorfipe") = 0
                .Item("codigofipe") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("codigofipe")
                .Item("blindado") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("blindadovf")
                .Item("ci") = ""
                .Item("observacoes") = ""
                .Item("chave_perfil") = 1
                ' The imported codigofipestring is used when present. Otherwise the numeric
                ' codigofipe is used as text, or blank when it is 0. For example, a null string
                ' with codigofipe 12345 gives "12345".
                If IsDBNull(VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("codigofipestring")) Then
                    If VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("codigofipe") = 0 Then
                        .Item("codigofipestring") = ""
                    Else
                        .Item("codigofipestring") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("codigofipe").ToString
                    End If
                Else
                    .Item("codigofipestring") = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)("codigofipestring")
                End If
            End With

            ' For this exact combination of insurer SUSEP code, local "P", tipoproposta "E" and
            ' versao "SET2018", the imported coverages are ignored. Every chavecobertura and
            ' valoris pair is taken directly from the form's SegItemCobertura rows.
            If VariaveisPublicas.stImporta.susepseguradora = "05312" And VariaveisPublicas.stImporta.local = "P" And VariaveisPublicas.stImporta.tipoproposta = "E" And VariaveisPublicas.stImporta.versao = "SET2018" Then
                For i As Integer = 0 To dsCapa.Tables("SegItemCobertura").Rows.Count - 1
                    With dsCapa.Tables("SegItemCobertura").Rows(i)
                        tbCoberturas.Rows.Add()
                        tbCoberturas.Rows(tbCoberturas.Rows.Count - 1)("chavecobertura") = .Item("chavecobertura")
                        tbCoberturas.Rows(tbCoberturas.Rows.Count - 1)("valoris") = .Item("valoris")
                    End With
                Next
            Else
                Dim chaveCobertura As Integer = 0
                ' An imported coverage whose valor is -1 takes its value from the form. Its
                ' id_importacao finds the Coberturas chave, and the matching SegItemCobertura
                ' valoris replaces -1. If either lookup fails, -1 stays. This changes
                ' dsImportaMemoria in place.
                For i As Integer = 0 To VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1
                    With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(i)
                        If .Item("valor") = -1 Then
                            chaveCobertura = 0
                            For j As Integer = 0 To dsCapa.Tables("Coberturas").Rows.Count - 1
                                If .Item("id_importacao") = dsCapa.Tables("Coberturas").Rows(j)("id_importacao") Then
                                    chaveCobertura = CInt(dsCapa.Tables("Coberturas").Rows(j)("chave"))
                                    Exit For
                                End If
                            Next
                            If chaveCobertura <> 0 Then
                                For j As Integer = 0 To dsCapa.Tables("SegItemCobertura").Rows.Count - 1
                                    If dsCapa.Tables("SegItemCobertura").Rows(j)("chavecobertura") = chaveCobertura Then
                                        .Item("valor") = dsCapa.Tables("SegItemCobertura").Rows(j)("valoris")
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End With
                Next
                ' Each Coberturas row is paired with every imported row that shares its
                ' id_importacao. A form coverage matched twice yields two rows, and imported rows
                ' with no match are dropped. Output order follows the Coberturas table.
                If VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count <> 0 Then
                    For i As Integer = 0 To dsCapa.Tables("Coberturas").Rows.Count - 1
                        With dsCapa.Tables("Coberturas").Rows(i)
                            For j As Integer = 0 To VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1
                                If VariaveisPublicas.dsImportaMemoria.coberturas.Rows(j)("id_importacao") = .Item("id_importacao") Then
                                    tbCoberturas.Rows.Add()
                                    tbCoberturas.Rows(tbCoberturas.Rows.Count - 1)("chavecobertura") = .Item("chave")
                                    tbCoberturas.Rows(tbCoberturas.Rows.Count - 1)("valoris") = VariaveisPublicas.dsImportaMemoria.coberturas.Rows(j)("valor")
                                End If
                            Next
                        End With
                    Next
                    tbCoberturas.AcceptChanges()
                End If
            End If
        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Dim chaveItem As Integer = 0
        ' A chaveItem of 0 is sent when the form has no item row yet. Otherwise the existing item
        ' key is sent.
        If dsCapa.Tables("SegItem").Rows.Count <> 0 Then chaveItem = CInt(dsCapa.Tables("SegItem").Rows(0)("chave"))

        Dim conectou As Boolean = True
        Dim tbRetorno As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = webservicelocal.frmCapaProposta_ItemImportacao(VariaveisPublicas.wc_wregcliente, wn_chaveproposta, chaveItem, tbItem, tbCoberturas)
            Catch ex As Exception
                conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = CType(Rotinas.criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbRetorno = ws.frmCapaProposta_ItemImportacao(VariaveisPublicas.wc_wregcliente, wn_chaveproposta, chaveItem, tbItem, tbCoberturas)
            Catch ex As Exception
                conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not conectou Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If tbRetorno.Rows(0)("vf") = False Then
                Rotinas.erro_comum(CStr(tbRetorno.Rows(0)("mensagem")))
                Return False
            Else
                Try
                    ' With no local item row, one is added using the server's codigo as its key,
                    ' nitem 1 and ativo 1. An existing row only gets its description refreshed.
                    If dsCapa.Tables("SegItem").Rows.Count = 0 Then
                        dsCapa.Tables("SegItem").Rows.Add()
                        With dsCapa.Tables("SegItem").Rows(0)
                            .Item("chave") = tbRetorno.Rows(0)("codigo")
                            .Item("chaveproposta") = wn_chaveproposta
                            .Item("nitem") = 1
                            .Item("descricaoseguro") = tbItem.Rows(0)("descricaogeral")
                            .Item("ativo") = 1
                        End With
                    Else
                        With dsCapa.Tables("SegItem").Rows(0)
                            .Item("descricaoseguro") = tbItem.Rows(0)("descricaogeral")
                        End With
                    End If
                Catch ex As Exception
                    Rotinas.erro_comum(Err.Description)
                    Return False
                End Try
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds "DESCR - ANOFAB/ANOMOD[ - 0KM][ - PLACA]" in upper case, with the years formatted by
    ''' Rotinas.strzeron to width 4. For example, descr "Gol", placa "abc1234" and zerovf True give
    ''' "GOL - &lt;anofab&gt;/&lt;anomod&gt; - 0KM - ABC1234".
    ''' </summary>
    Public Function retorna_descricao_item_importa(ByVal tbItem As DataTable) As String
        Dim descr As String = ""
        Dim anofab As String = ""
        Dim anomod As String = ""
        Dim zero As String = ""
        Dim placa As String = ""
        Dim descricao As String = ""
        With tbItem.Rows(0)
            If Not IsDBNull(.Item("descr")) Then descr = Trim(.Item("descr"))
            If Not IsDBNull(.Item("anofab")) Then anofab = Rotinas.strzeron(.Item("anofab"), 4)
            If Not IsDBNull(.Item("anomod")) Then anomod = Rotinas.strzeron(.Item("anomod"), 4)
            ' The 0Km tag is added only when zerovf is non-null and True.
            If Not IsDBNull(.Item("zerovf")) AndAlso .Item("zerovf") = True Then zero = " - 0Km"
            If Not IsDBNull(.Item("placa")) Then placa = Trim(.Item("placa"))
            descricao = descr
            ' The year separator is always added. Null years leave "/" on its own, and a null
            ' descr leaves a leading "- " after the final Trim.
            descricao = descricao & " - " & anofab & "/" & anomod
            If zero <> "" Then descricao &= zero
            If placa <> "" Then descricao = descricao & " - " & placa
        End With
        descricao = UCase(descricao)
        descricao = Trim(descricao)
        Return descricao
    End Function

    ''' <summary>
    ''' The loop does not exit early, so the last matching a_franquia row wins. The default of 1 is
    ''' returned when no row matches.
    ''' </summary>
    Public Function retorna_codigo_franquia(ByVal wn_idimportacao As Integer) As Integer
        Dim i As Integer
        Dim codigo As Integer = 1
        For i = 0 To dsCapa.Tables("a_franquia").Rows.Count - 1
            With dsCapa.Tables("a_franquia").Rows(i)
                If .Item("id_importacao") = wn_idimportacao Then codigo = CInt(.Item("codigo"))
            End With
        Next
        Return codigo
    End Function

    ''' <summary>
    ''' Returns the codigo of the first seguradoras row whose codigosusep equals
    ''' stImporta.susepseguradora, or 0 when none matches. Both branches below return the same
    ''' value.
    ''' </summary>
    Public Function retorna_codigo_seguradora() As Integer
        Dim codigo As Integer = 0
        Dim i As Integer
        For i = 0 To dsCapa.Tables("seguradoras").Rows.Count - 1
            If dsCapa.Tables("seguradoras").Rows(i)("codigosusep") = VariaveisPublicas.stImporta.susepseguradora Then
                codigo = CInt(dsCapa.Tables("seguradoras").Rows(i)("codigo"))
                Exit For
            End If
        Next
        If codigo <> 0 Then
            Return codigo
        Else
            Return codigo
        End If
    End Function

    ''' <summary>
    ''' Returns the codigo of the first Produtos row belonging to the given insurer, or 0 when it
    ''' has none. Product order therefore decides which one is chosen.
    ''' </summary>
    Public Function retorna_codigo_produto(ByVal wn_codseg As Integer) As Integer
        Dim codigo As Integer = 0
        Dim i As Integer
        For i = 0 To dsCapa.Tables("Produtos").Rows.Count - 1
            If dsCapa.Tables("Produtos").Rows(i)("cod_seguradora") = wn_codseg Then
                codigo = CInt(dsCapa.Tables("Produtos").Rows(i)("codigo"))
                Exit For
            End If
        Next
        If codigo <> 0 Then
            Return codigo
        Else
            Return codigo
        End If
    End Function

End Class
