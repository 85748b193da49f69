' Shows a read-only summary of one client, using the shared DataSet dsClienteWeb that
' carrega_dataset fills during Load. The DataSet is fetched by client code and contains the tables
' clientes, clientes_enderecos, clientes_fones and clientes_internet. Those tables feed the
' binding sources, and the click handlers read them again by index, using the grid's selected row
' to build mailto links or a map address. The CPF and CNPJ frame buttons only reformat the text
' boxes, cycling each through three layouts. Loading must succeed before any handler runs, so Load
' disposes the form when it fails.
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.IO.Directory
Imports DevExpress.Pdf


Public Class frmClientesResumo


    ''' <summary>
    ''' Replaced wholesale by carrega_dataset on success. Every handler looks up its tables here by
    ''' name.
    ''' </summary>
    Dim dsClienteWeb As New DataSet '(Com os dados do Servidor)

    ''' <summary>
    ''' Runs after Load has already put the client name into TextEdit1, so the selection is cleared
    ''' only once the form is on screen.
    ''' </summary>
    Private Sub frmClientesResumo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '-------------------------------------------------------------------
        ' esta linha faz com que o texto não fique selecionado
        '-------------------------------------------------------------------
        TextEdit1.SelectionLength = 0

    End Sub


    Private Sub frmClientesResumo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------
        ' inicializar os controles
        '------------------------------------------------------------------
        Call texto_frameCPF(fraCPF)
        Call texto_frameCNPJ(fraCNPJ)

        '-------------------------------------------------------------------
        ' Se a região for a de código 2 então modificar caption de cods postais
        '-------------------------------------------------------------------
        If stRegiao.codigo = 2 Then
            '================================
            ' CEP = "Cod.Postal"
            ' Estado = "Provincia"
            '================================
            GridView4.Columns("cep").Caption = "Cod.Postal"
            GridView4.Columns("estado").Caption = "Província"

            '============================================
            ' diminuir o campo endereco para não cortar
            '============================================
            GridView4.Columns("endereco").Width = 290

            '============================================
            ' aumentar o estado
            '============================================
            GridView4.Columns("estado").Width = 75

        End If

        '-----------------------------------------------------------
        ' carrega em memória os dados do cliente selecionado
        '-----------------------------------------------------------
        If Me.carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else
            '==================================================
            ' para recuperar o nome do cliente
            '==================================================
            TextEdit1.Text = dsClienteWeb.Tables("clientes").Rows(0).Item("cliente_nome")

            '--------------------------------------------
            ' Verifica se é PF ou PJ para o rodapé
            '--------------------------------------------
            If dsClienteWeb.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
                fraCPF.Visible = True
                fraNascimento.Visible = True
                fraCNPJ.Visible = False
            Else
                fraCPF.Visible = False
                fraNascimento.Visible = False
                fraCNPJ.Visible = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the service returned at least one table and the four binding sources
    ''' were set. An exception or a result with no tables shows erro_comum and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        ' If the service call below throws, the field keeps this emptied DataSet instead of data
        ' from an earlier load.
        dsClienteWeb.Tables.Clear()

        Try
            exibir_aguardando()

            ' When wc_tipoacesso is "D", the data comes from webservicelocal; any other value goes
            ' through the SOAP client. Both paths take wc_wregcliente and stCliente.codcli, so
            ' stCliente must be set before the form opens.
            If wc_tipoacesso = "D" Then
                '==================================================================
                ' esta function (DLL) já existe para as versões desktop e web
                '==================================================================
                dsClienteWeb = webservicelocal.dsCliente_ficharesumo(wc_wregcliente, stCliente.codcli)
            Else
                Dim serviceRensara As New webSyteLio.ServiceSoapClient
                serviceRensara = criar_obj_web(0)
                dsClienteWeb = serviceRensara.dsCliente_ficharesumo(wc_wregcliente, stCliente.codcli)

            End If

            fechar_aguardando()

            ' A result with no tables counts as failure, so the bindings and the row-0 read in
            ' Load never run against missing tables.
            If dsClienteWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The handlers below index these same tables with the row number that wn_linhadev
            ' returns for a grid.
            ClientesBindingSource.DataSource = dsClienteWeb.Tables("clientes")
            ClientesenderecosBindingSource.DataSource = dsClienteWeb.Tables("clientes_enderecos")
            ClientesfonesBindingSource.DataSource = dsClienteWeb.Tables("clientes_fones")
            ClientesinternetBindingSource.DataSource = dsClienteWeb.Tables("clientes_internet")

            Return True


        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Mails the single address in GridView5's current row and does nothing when linha_valida
    ''' rejects that row.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Dim strEnderecoEmail As String
        If linha_valida(GridView5) = False Then
            Exit Sub
        End If

        ' The row index from wn_linhadev selects the clientes_internet row. The address is trimmed
        ' before "mailto:" is prefixed.
        strEnderecoEmail = Trim(dsClienteWeb.Tables("clientes_internet").Rows(wn_linhadev(GridView5)).Item("internet"))

        Try
            ' Navigating the WebBrowser control to a mailto URL hands it to the system's mail
            ' handler. Errors become a message box instead of propagating.
            WebBrowser1.Navigate("mailto:" & strEnderecoEmail)
        Catch ex As Exception
            Call mensagem("Atenção!", "Não foi possível abrir o programa padrão de e-mail.")
        End Try

    End Sub

    ''' <summary>
    ''' Joins every clientes_internet address into one mailto. For rows " a@x " and "b@y" this gives
    ''' "mailto:a@x;b@y", because the first address starts the string with no leading separator.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim wn_ctr As Integer
        Dim strEnderecoEmail As String

        ' An empty table exits without opening a mail window.
        If dsClienteWeb.Tables("clientes_internet").Rows.Count = 0 Then Exit Sub

        strEnderecoEmail = ""
        For wn_ctr = 0 To dsClienteWeb.Tables("clientes_internet").Rows.Count - 1
            With dsClienteWeb.Tables("clientes_internet").Rows(wn_ctr)
                If strEnderecoEmail = "" Then
                    strEnderecoEmail = Trim(.Item("internet"))
                Else
                    strEnderecoEmail = strEnderecoEmail & ";" & Trim(.Item("internet"))
                End If

            End With
        Next
        Try
            WebBrowser1.Navigate("mailto:" & strEnderecoEmail)
        Catch ex As Exception
            Call mensagem("Atenção!", "Não foi possível abrir o programa padrão de e-mail.")
        End Try

    End Sub



    ''' <summary>
    ''' Builds one space-separated string from the current GridView4 row in the order
    ''' tipologradouro, logradouro, numero, bairro, cidade, estado, and passes it to
    ''' abrir_mapa_google.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Dim strEndereco As String

        If linha_valida(GridView4) = False Then
            Exit Sub
        End If

        '=================================================
        ' pega endereço para mapa do google
        '=================================================
        strEndereco = ""
        With dsClienteWeb.Tables("clientes_enderecos").Rows(wn_linhadev(GridView4))
            strEndereco = .Item("tipologradouro") & " " & .Item("logradouro") & " " & .Item("numero") & " " & .Item("bairro") & " " & .Item("cidade") & " " & .Item("estado")
        End With

        Call abrir_mapa_google(strEndereco)

    End Sub

    ''' <summary>
    ''' Each click moves txtCNPJ through a three-state cycle: "11.222.333/4444-55" (18 chars)
    ''' becomes "11222333444455" (14 digits), then "112223334444-55" (15 chars, hyphen at 13), then
    ''' back to the 18-char form. Text matching none of the branches is left unchanged.
    ''' </summary>
    Private Sub fraCNPJ_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCNPJ.CustomButtonClick
        Dim wn As Integer = 0
        Dim strCnpj As String
        Dim stz As Integer

        strCnpj = Trim(txtCNPJ.Text)
        stz = Len(strCnpj)

        '1 Verificar se está formatado
        '2 Verificar se não está formatado
        '3 Verificar se possui hifen no local adequado
        If stz = 18 And Mid(strCnpj, 3, 1) = "." And Mid(strCnpj, 7, 1) = "." And Mid(strCnpj, 11, 1) = "/" And Mid(strCnpj, 16, 1) = "-" Then
            '======================================================================================
            ' se está formatado , tirar formatação para consultar
            '======================================================================================
            strCnpj = Mid(strCnpj, 1, 2) & Mid(strCnpj, 4, 3) & Mid(strCnpj, 8, 3) & Mid(strCnpj, 12, 4) & Mid(strCnpj, 17, 2)
            txtCNPJ.Text = strCnpj
        ElseIf stz = 14 And IsNumeric(strCnpj) = True Then

            ' Takes the first 12 digits and inserts a hyphen before the last two, so
            ' "11222333444455" becomes "112223334444-55".
            strCnpj = Mid(strCnpj, 1, 12) & "-" & Mid(strCnpj, 13, 2)
            txtCNPJ.Text = strCnpj
        ElseIf stz = 15 And Mid(strCnpj, 13, 1) = "-" Then

            ' The last Mid keeps the hyphen and both check digits, which rebuilds the full 18-char
            ' layout.
            strCnpj = Mid(strCnpj, 1, 2) & "." & Mid(strCnpj, 3, 3) & "." & Mid(strCnpj, 6, 3) & "/" & Mid(strCnpj, 9, 4) & Mid(strCnpj, 13, 3)
            txtCNPJ.Text = strCnpj
        End If

    End Sub

    ''' <summary>
    ''' Cycles txtCPF the same way: "123.456.789-01" (14) becomes "12345678901" (11), then
    ''' "123456789-01" (12), then back to "123.456.789-01". A 14-char value without the dots reaches
    ''' the last branch and stays unchanged.
    ''' </summary>
    Private Sub fraCPF_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCPF.CustomButtonClick
        Dim wn As Integer = 0
        Dim strCpf As String
        Dim stz As Integer

        strCpf = Trim(txtCPF.Text)
        stz = Len(strCpf)

        '1= Verificar se CPF está formatado
        '2= Verificar se CPF não esta formatado
        '3= Verificar se possui hifen no local
        If stz = 14 And Mid(strCpf, 4, 1) = "." And Mid(strCpf, 8, 1) = "." And Mid(strCpf, 12, 1) = "-" Then
            ' CPF está formatado, tirar a formatação para consultar base de dados
            strCpf = Mid(strCpf, 1, 3) & Mid(strCpf, 5, 3) & Mid(strCpf, 9, 3) & Mid(strCpf, 13, 2)
            txtCPF.Text = strCpf


        ElseIf stz = 11 And IsNumeric(strCpf) = True Then
            'CPF não está formatado é numérico, verificar se está sem hífen

            'CPF não está formatado é numérico está sem hífen
            strCpf = Mid(strCpf, 1, 9) & "-" & Mid(strCpf, 10, 2)
            txtCPF.Text = strCpf

        ElseIf stz = 12 And Mid(strCpf, 10, 1) = "-" Then
            'CPF não está formatado tem hifem
            strCpf = Mid(strCpf, 1, 3) & "." & Mid(strCpf, 4, 3) & "." & Mid(strCpf, 7, 3) & Mid(strCpf, 10, 3)
            txtCPF.Text = strCpf

        ElseIf stz = 14 Then
            'CPF está com formatação correta

        End If

    End Sub

    ''' <summary>
    ''' Mails whatever is typed in TextEdit11; a blank or all-space entry exits without navigating.
    ''' </summary>
    Private Sub GroupControl9_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl9.CustomButtonClick
        Dim strEnderecoEmail As String

        strEnderecoEmail = Trim(TextEdit11.Text)
        If strEnderecoEmail = "" Then
            Exit Sub
        End If

        Try
            WebBrowser1.Navigate("mailto:" & strEnderecoEmail)
        Catch ex As Exception
            Call mensagem("Atenção!", "Não foi possível abrir o programa padrão de e-mail.")
        End Try

    End Sub

    ''' <summary>
    ''' Disposing is the only way this handler closes the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()

    End Sub
End Class
