' Lets the user pick a local SQL Server or a web data-center connection, checks that it works, and
' saves the result as a one-row parametros table in parametros.xml. For the local option,
' cmdConfirma_Click calls testar_conexao_direta, then verificar_tabelas_existem or
' criar_banco_de_dados, then criar_tabelas_banco_de_dados. Each of these builds its own connection
' string from txtServidor, optInstancia and the public name, instance and password fields. For the
' web option it checks the registration and web codes, asks a web service for the data-center
' address through retornar_ip_datacenter, and probes that address with testar_conexao_web. The
' helpers show their own error messages, so the handler only stops on a failure result; a complete
' pass writes the file, sets stUsoGeral.confirma and disposes the form.
Imports System.Data.SqlClient
Imports System.IO
Imports System.ServiceProcess
Imports System.ServiceModel
Imports DevExpress.XtraEditors.Controls

Public Class frmConfiguraConexao
    ''' <summary>
    ''' These three public fields hold the database name, instance name and sa password that every
    ''' connection string in this form uses. Because they are public, other code can change them
    ''' after Load and before Confirma is pressed.
    ''' </summary>
    Public wc_nomebanco As String
    Public wc_nomeinstancia As String
    Public wc_senhabanco As String
    ''' <summary>
    ''' Holds the data-center address returned by retornar_ip_datacenter, which the web branch uses
    ''' to test the connection and to save endereco_banco2.
    ''' </summary>
    Dim wc_ipdatacenter As String

    Private Sub frmConfiguraConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The defaults are reapplied on every Load, so any values assigned to the public fields
        ' before the form is shown are overwritten here.
        wc_nomebanco = "DBLOCAL"
        wc_nomeinstancia = "SYTELIOSQL"
        wc_senhabanco = "<SENHA_BANCO>"

        ' Reset on each load. cmdConfirma_Click raises it only in the local branch, and only when
        ' the database name being saved differs from DBLOCAL.
        wl_alterounomeDBLOCAL = False


        ' "L" selects the local-server frame and "P" the default, unnamed instance. The frame
        ' visibility set below matches what RadioGroup1_SelectedIndexChanged sets for "L".
        RadioGroup1.EditValue = "L"
        optInstancia.EditValue = "P"

        fraLocal.Visible = True
        fraNuvem.Visible = False
        Me.CenterToScreen()
    End Sub

    Private Sub txtServidor_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtServidor.ButtonClick
        frmDetalhesConexao.ShowDialog()
    End Sub

    Function FileNameWithoutPath(ByVal FullPath As String) As String
        Return System.IO.Path.GetFileName(FullPath).ToString
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Each branch either exits early after showing a message or fills the single parameters
        ' row. The file is then written after this Select, whichever branch ran.
        Select Case RadioGroup1.EditValue
            Case "L"
                txtServidor.Text = Trim(txtServidor.Text)
                If txtServidor.Text = "" Then
                    mensagem("Atenção!", "Informe o Nome do Servidor.")
                    Exit Sub
                End If
                ' The result is 1 when the database exists, 2 when it is missing, or 3 on an error
                ' that the callee has already shown. A newly created database always gets its
                ' tables, while an existing one gets them only when the parametros table is
                ' absent.
                Select Case testar_conexao_direta()
                    Case 1                      'Acesso BD
                        Select Case verificar_tabelas_existem()
                            Case 1              'Tabela PARAMETROS existe
                            Case 2              'Não Existe
                                If criar_tabelas_banco_de_dados() Then
                                Else
                                    Exit Sub
                                End If
                            Case 3              'ERRO Acesso ao BD
                                Exit Sub
                        End Select
                    Case 2                      'BD não existe. Criá-lo
                        If criar_banco_de_dados() Then
                            If criar_tabelas_banco_de_dados() Then
                            Else
                                Exit Sub
                            End If
                        Else
                            Exit Sub
                        End If
                    Case 3                      'ERRO Acesso ao BD
                        Exit Sub
                End Select

                ' Clearing before Add keeps exactly one row, so Rows(0) is that row and the saved
                ' file holds a single configuration.
                DsLocal.parametros.Rows.Clear()
                DsLocal.parametros.Rows.Add()
                With DsLocal.parametros.Rows(0)
                    Select Case optInstancia.EditValue
                        Case "N"               'Instância Nomeada
                            .Item("tipo_conexao") = 0
                            ' For a named instance, the address becomes server\instance, for
                            ' example SRV01\SYTELIOSQL.
                            .Item("endereco_banco") = Trim(txtServidor.Text) & "\" & wc_nomeinstancia
                            .Item("porta_banco") = "1433"
                            .Item("endereco_banco2") = "http://" & wc_ip_validacao_autorun
                            .Item("nome_banco") = wc_nomebanco
                            .Item("usuario_banco") = "sa"
                            ' The password is stored after passing through criptografa with an
                            ' empty second argument, while the address, port and user are stored
                            ' as plain text.
                            .Item("senha_banco") = criptografa(wc_senhabanco, "")
                            .Item("registrocliente") = ""
                        Case "P"               'Instância Padrão
                            .Item("tipo_conexao") = 0
                            .Item("endereco_banco") = Trim(txtServidor.Text)
                            .Item("porta_banco") = "1433"
                            .Item("endereco_banco2") = "http://" & wc_ip_validacao_autorun
                            .Item("nome_banco") = wc_nomebanco
                            .Item("usuario_banco") = "sa"
                            .Item("senha_banco") = criptografa(wc_senhabanco, "")
                            .Item("registrocliente") = ""
                    End Select
                End With

                ' Because this check sits only in the local branch, the web branch never raises
                ' the flag.
                If wc_nomebanco <> "DBLOCAL" Then
                    wl_alterounomeDBLOCAL = True
                End If

            Case "N"

                txtRegistro.Text = Trim(txtRegistro.Text)
                txtWeb.Text = Trim(txtWeb.Text)
                If txtRegistro.Text = "" Then
                    mensagem("Atenção!", "Informe o Número de Registro SyteLio com 7 dígitos.")
                    Exit Sub
                End If
                If txtWeb.Text = "" Then
                    mensagem("Atenção!", "Informe o Código Web.")
                    txtWeb.Focus()
                    Exit Sub
                End If
                ' The digits must pass Valida_Modulo_11_Geral with arguments 4 and 3 before they
                ' are converted to Integer below.
                If Valida_Modulo_11_Geral(txtRegistro.Text, 4, 3) = False Then
                    mensagem("Atenção!", "Número de Registro SyteLio inválido.")
                    txtRegistro.Focus()
                    Exit Sub
                Else
                    Dim wn_registro As Integer
                    Dim wn_web As Integer
                    Dim wn_web_calculado As Integer
                    wn_registro = CType(txtRegistro.Text, Integer)
                    wn_web = CType(txtWeb.Text, Integer)
                    ' The web code must equal (registration − 4040000) × 3. For example,
                    ' registration 4040123 gives 123 × 3 = 369, so only web code 369 is accepted.
                    wn_web_calculado = wn_registro - 4040000
                    wn_web_calculado = wn_web_calculado * 3
                    If wn_web_calculado <> wn_web Then
                        mensagem("Atenção!", "Código Web inválido.")
                        txtWeb.Focus()
                        Exit Sub
                    End If
                End If

                ' An empty result means retornar_ip_datacenter has already shown the reason, so
                ' the handler just stops.
                wc_ipdatacenter = retornar_ip_datacenter(txtRegistro.Text)
                If wc_ipdatacenter = "" Then
                    Exit Sub
                End If
                If testar_conexao_web(wc_ipdatacenter) = False Then
                    Exit Sub
                End If
                DsLocal.parametros.Rows.Clear()
                DsLocal.parametros.Rows.Add()
                With DsLocal.parametros.Rows(0)
                    ' A tipo_conexao of 1 marks a web connection. Server, port, user and password
                    ' stay empty, and the database name is built from the registration: 4040123
                    ' becomes DB4040123.
                    .Item("tipo_conexao") = 1
                    .Item("endereco_banco") = ""
                    .Item("porta_banco") = ""
                    .Item("endereco_banco2") = "http://" & wc_ipdatacenter
                    .Item("nome_banco") = "DB" & txtRegistro.Text
                    .Item("usuario_banco") = ""
                    .Item("senha_banco") = ""
                    .Item("registrocliente") = txtRegistro.Text
                End With
        End Select


        ' The file is written to the current working directory, so its location depends on CurDir
        ' at the moment of the click rather than on where the program lives.
        DsLocal.parametros.WriteXml(CurDir() & "\parametros.xml")

        ' Code that opened this form can read this flag to learn that a configuration was saved;
        ' the cancel button disposes the form without setting it.
        stUsoGeral.confirma = True

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Calls the administration web service at wc_ip_validacao_autorun with the registration and
    ''' reads the first row of the returned DataTable. On success it returns that row's ip column;
    ''' when ip is empty, it shows the row's erro column as a message and returns "". It also
    ''' returns "" for an empty table or an exception, the latter reported through erro_comum.
    ''' </summary>
    Function retornar_ip_datacenter(ByVal wc_registro As String) As String
        Dim wc_ip As String = ""
        Dim dados_retorno As New DataTable

        Try
            exibir_aguardando()

            ' The endpoint address is replaced at run time, so the service called is always the
            ' one under wc_ip_validacao_autorun, whatever address the client configuration holds.
            Dim objhttp As New webAdmSyteLio.ServiceSoapClient
            objhttp.Endpoint.Address = New System.ServiceModel.EndpointAddress("http://" & wc_ip_validacao_autorun & "/SyteLioADM/Service.asmx")
            dados_retorno = objhttp.webautorun_ip_datacenter(wc_registro)

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return ""
        Finally
            fechar_aguardando()
        End Try

        If dados_retorno.Rows.Count = 0 Then
            mensagem("Atenção!", "Tabela Vazia")
            Return ""
        Else
            If dados_retorno.Rows(0).Item("ip") = "" Then
                mensagem("Atenção!", dados_retorno.Rows(0).Item("erro"))
                Return ""
            Else
                wc_ip = dados_retorno.Rows(0).Item("ip")
                Return wc_ip
            End If
        End If


    End Function

    ''' <summary>
    ''' Closes the form without writing parametros.xml and without setting stUsoGeral.confirma.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the server box with the machine name held in stUsuario, trimmed.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        txtServidor.Text = Trim(stUsuario.maquina)
    End Sub

    ''' <summary>
    ''' Connects to master, because the target database may not exist yet, and looks up wc_nomebanco
    ''' in sys.databases. It returns 1 if the database is found, 2 if it is not, and 3 if opening or
    ''' querying fails. The zero checks keep the first result reached, so a later error on Close is
    ''' still shown but leaves an earlier 1 or 2 in place.
    ''' </summary>
    Public Function testar_conexao_direta() As Integer
        Dim wn_retorno As Integer = 0                          '0 - sem retorno.   1- Acesso OK BD. 2 - BD não existe. 3 - Erro no Acesso ao BD
        Dim wc_erro As String = ""

        ' Each helper trims the server text again, so every connection string uses the same server
        ' name that ends up saved.
        txtServidor.Text = Trim(txtServidor.Text)

        Dim strconexao As String

        ' The 5-second connect timeout keeps the wait dialog short when the server name is wrong
        ' or unreachable.
        strconexao = "User ID=sa;" &
                     "PWD=" & wc_senhabanco & ";" &
                     "Initial Catalog=master;" &
                     "Connect Timeout=5;" &
                     "Data Source="

        If optInstancia.EditValue = "N" Then       'Instância Nomeada
            ' Both instance types connect on port 1433. The named case also appends \SYTELIOSQL
            ' to the server.
            strconexao = strconexao + txtServidor.Text + "\" + wc_nomeinstancia + ",1433"
        Else
            strconexao = strconexao + txtServidor.Text + ",1433"
        End If

        Dim SqlverificaBanco As New SqlConnection

        SqlverificaBanco.ConnectionString = strconexao
        Dim Sqlcomando As New SqlCommand

        Sqlcomando.Connection = SqlverificaBanco

        Sqlcomando.CommandText = "SELECT name FROM sys.databases WHERE name = @pname"
        Sqlcomando.Parameters.Add("pname", SqlDbType.VarChar)
        Sqlcomando.Parameters.Item("pname").Value = wc_nomebanco                     'Nome do Banco de Dados configurado

        exibir_aguardando()
        ' If Open fails, wc_erro is set, which makes the query block below skip.
        Try
            SqlverificaBanco.Open()
        Catch
            If SqlverificaBanco.State = ConnectionState.Open Then
                SqlverificaBanco.Close()
            End If
            wc_erro = Err.Description
            If wn_retorno = 0 Then
                wn_retorno = 3
            End If
        End Try

        If wc_erro = "" Then
            Try
                Dim dreader As SqlDataReader
                dreader = Sqlcomando.ExecuteReader
                If dreader.Read() Then
                    If wn_retorno = 0 Then
                        wn_retorno = 1
                    End If
                Else
                    If wn_retorno = 0 Then
                        wn_retorno = 2
                    End If
                End If
            Catch
                wc_erro = Err.Description
                If wn_retorno = 0 Then
                    wn_retorno = 3
                End If
            End Try
        End If

        ' Close runs on every path, including after a failed Open, and its own error is recorded
        ' the same way.
        Try
            SqlverificaBanco.Close()
        Catch
            wc_erro = Err.Description
            If wn_retorno = 0 Then
                wn_retorno = 3
            End If
        End Try
        fechar_aguardando()
        If wc_erro <> "" Then
            erro_comum(wc_erro)
        End If
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Probes the data-center service at wc_ip followed by wc_caminhonomewebservice. It sends
    ''' testar_conexao the registration number plus 1357924, so 4040123 becomes 5398047.
    ''' </summary>
    Public Function testar_conexao_web(ByVal wc_ip As String) As Boolean
        exibir_aguardando()
        Dim wc_caminho As String
        Dim teste As Boolean = False

        Dim objhttp As New webSyteLio.ServiceSoapClient
        Try
            Dim wn_registro As Integer
            wn_registro = CType(txtRegistro.Text, Integer)
            wc_caminho = "http://" & wc_ip & wc_caminhonomewebservice
            objhttp.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_caminho)
            teste = objhttp.testar_conexao(wn_registro + 1357924)

            fechar_aguardando()
            ' Any exception from the call is shown and yields False. Otherwise the service answer
            ' is returned, and a refusal is shown too, as the caller only exits on False.
            If Not teste Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            End If
            Return teste
        Catch
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Setting Handled stops the control from taking the key, so a keystroke is discarded whenever
    ''' so_numeros_dev returns True. The same rule guards txtWeb below.
    ''' </summary>
    Private Sub txtRegistro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRegistro.KeyPress
        e.Handled = so_numeros_dev(e, txtRegistro)
    End Sub


    Private Sub txtWeb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWeb.KeyPress
        e.Handled = so_numeros_dev(e, txtWeb)
    End Sub

    ''' <summary>
    ''' Any value other than "L" shows the cloud frame and hides the local one.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = "L" Then
            fraLocal.Visible = True
            fraNuvem.Visible = False
        Else
            fraLocal.Visible = False
            fraNuvem.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs CREATE DATABASE, then sets AUTO_CLOSE OFF and SIMPLE recovery, all on one connection to
    ''' master inside a single Try. The first step that fails stops the remaining ones, and its
    ''' message is shown. A database that was already created by then is not dropped.
    ''' </summary>
    Function criar_banco_de_dados() As Boolean
        Dim wc_erro As String = ""
        txtServidor.Text = Trim(txtServidor.Text)

        Dim strconexao As String

        strconexao = "User ID=sa;" &
                     "PWD=" & wc_senhabanco & ";" &
                     "Initial Catalog=master;" &
                     "Connect Timeout=5;" &
                     "Data Source="

        If optInstancia.EditValue = "N" Then       'Instância Nomeada
            strconexao = strconexao + txtServidor.Text + "\" + wc_nomeinstancia + ",1433"
        Else
            strconexao = strconexao + txtServidor.Text + ",1433"
        End If

        Dim Sqlconexao As New SqlConnection
        Sqlconexao.ConnectionString = strconexao

        ' The name is quoted as a bracketed identifier, and any closing bracket inside it is
        ' doubled, so A]B becomes [A]]B]. This is needed because a database name in these
        ' statements cannot be passed as a parameter.
        Dim wc_nomebanco_sql As String = "[" + Replace(wc_nomebanco, "]", "]]") + "]"

        Dim Sqlcomando As New SqlCommand
        Sqlcomando.Connection = Sqlconexao
        Sqlcomando.CommandText = "CREATE DATABASE " + wc_nomebanco_sql

        Dim Sqlcomando1 As New SqlCommand
        Sqlcomando1.Connection = Sqlconexao
        Sqlcomando1.CommandText = "ALTER DATABASE " + wc_nomebanco_sql + " SET AUTO_CLOSE OFF WITH NO_WAIT"

        Dim Sqlcomando2 As New SqlCommand
        Sqlcomando2.Connection = Sqlconexao
        Sqlcomando2.CommandText = "ALTER DATABASE " + wc_nomebanco_sql + " SET RECOVERY SIMPLE"

        exibir_aguardando()
        Try
            Sqlconexao.Open()
            Sqlcomando.ExecuteNonQuery()
            Sqlcomando1.ExecuteNonQuery()
            Sqlcomando2.ExecuteNonQuery()
            Sqlconexao.Close()
        Catch
            If Sqlconexao.State = ConnectionState.Open Then
                Sqlconexao.Close()
            End If
            wc_erro = Err.Description
        End Try
        fechar_aguardando()

        If wc_erro <> "" Then
            erro_comum(wc_erro)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Connects directly to the configured database and checks sysobjects for a user table (XTYPE
    ''' 'U') named parametros. It returns 1 if the table is found, 2 if it is not, and 3 on any
    ''' error, which is shown.
    ''' </summary>
    Function verificar_tabelas_existem() As Integer
        Dim wc_erro As String = ""
        txtServidor.Text = Trim(txtServidor.Text)

        Dim strconexao As String

        ' The catalog here is the target database itself, so the connection only opens once the
        ' database exists. The caller reaches this method only after testar_conexao_direta returns
        ' 1.
        strconexao = "User ID=sa;" &
                     "PWD=" & wc_senhabanco & ";" &
                     "Initial Catalog=" & wc_nomebanco & ";" &
                     "Connect Timeout=5;" &
                     "Data Source="

        If optInstancia.EditValue = "N" Then       'Instância Nomeada
            strconexao = strconexao + txtServidor.Text + "\" + wc_nomeinstancia + ",1433"
        Else
            strconexao = strconexao + txtServidor.Text + ",1433"
        End If

        Dim Sqlconexao As New SqlConnection
        Sqlconexao.ConnectionString = strconexao

        Dim dreader As SqlDataReader
        Dim Sqlcomando As New SqlCommand
        Sqlcomando.Connection = Sqlconexao
        Sqlcomando.CommandText = "SELECT name FROM SYSOBJECTS WHERE XTYPE = 'U' AND NAME = @pnome"
        Sqlcomando.Parameters.Add("pnome", SqlDbType.VarChar)
        Sqlcomando.Parameters.Item("pnome").Value = "parametros"

        Dim wn_retorno As Integer = 0

        exibir_aguardando()
        Try
            Sqlconexao.Open()
            dreader = Sqlcomando.ExecuteReader
            If dreader.Read() Then
                wn_retorno = 1
            Else
                wn_retorno = 2
            End If
            Sqlconexao.Close()
        Catch
            If Sqlconexao.State = ConnectionState.Open Then
                Sqlconexao.Close()
            End If
            wc_erro = Err.Description
            wn_retorno = 3
        End Try
        fechar_aguardando()

        If wc_erro <> "" Then
            erro_comum(wc_erro)
        End If
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Runs the creation commands from criar_banco.comando_criar_banco for indexes 1 to 2600, in
    ''' order, inside one transaction. Indexes that return an empty string are skipped.
    ''' </summary>
    Function criar_tabelas_banco_de_dados() As Boolean
        Dim wc_erro As String = ""
        txtServidor.Text = Trim(txtServidor.Text)

        Dim strconexao As String

        strconexao = "User ID=sa;" &
                     "PWD=" & wc_senhabanco & ";" &
                     "Initial Catalog=" & wc_nomebanco & ";" &
                     "Connect Timeout=5;" &
                     "Data Source="

        If optInstancia.EditValue = "N" Then       'Instância Nomeada
            strconexao = strconexao + txtServidor.Text + "\" + wc_nomeinstancia + ",1433"
        Else
            strconexao = strconexao + txtServidor.Text + ",1433"
        End If

        Dim Sqlconexao As New SqlConnection
        Sqlconexao.ConnectionString = strconexao

        Dim Sqlcomando As New SqlCommand
        Sqlcomando.Connection = Sqlconexao

        Dim i As Integer
        Dim comando_executar As String = ""

        exibir_aguardando()
        Try
            Sqlconexao.Open()
        Catch
            ' A failed Open skips the transaction entirely, and the message is prefixed with
            ' Abertura.
            wc_erro = "Abertura " & Err.Description
        End Try

        If wc_erro = "" Then
            Dim sqltrans As SqlTransaction = Sqlconexao.BeginTransaction
            Sqlcomando.Transaction = sqltrans
            Try
                i = 1
                Do While (i <= 2600)
                    comando_executar = criar_banco.comando_criar_banco(i)
                    If comando_executar <> "" Then
                        Sqlcomando.CommandText = comando_executar
                        Sqlcomando.ExecuteNonQuery()
                    End If
                    i += 1
                Loop
                sqltrans.Commit()
                Sqlconexao.Close()
            Catch
                ' Any failing command rolls back every earlier command, leaving the database
                ' without any of the new objects. The message names the failing index, as in
                ' Comando 37 followed by the error text.
                sqltrans.Rollback()
                If Sqlconexao.State = ConnectionState.Open Then
                    Sqlconexao.Close()
                End If
                wc_erro = "Comando " & i & " - " & Err.Description
            End Try
        End If
        fechar_aguardando()
        If wc_erro <> "" Then
            erro_comum(wc_erro)
            Return False
        End If
        Return True
    End Function

End Class
