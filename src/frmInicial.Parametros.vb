' Startup loading for the main form: it reads database connection settings from parametros.xml and
' user preferences from config.xml in the current directory. It then loads the dataset and checks
' the license, the version and any pending migration. carrega_parametros_locais drives the whole
' sequence and calls the other three functions. verifica_corrige_config repairs null config
' fields. alterar_parametros_para_Google rewrites the connection file after a migration.
' versao_em_numero turns version strings into comparable integers. Results go into shared
' module-level variables and structures (stUsuario, stLocal, stDigital, stRegiao, wc_cn*), which
' later code reads.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports Google.Apis.Drive.v3
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar


Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when every stage succeeds: settings files present, dataset loaded, license
    ''' valid and versions reconciled. Each failing stage sets wc_retorno to False, and the later
    ''' stages are skipped because they are guarded by that flag. The waiting indicator is closed
    ''' before any dialog opens, and closed again at the end.
    ''' </summary>
    Public Function carrega_parametros_locais() As Boolean
        Dim wc_retorno As Boolean = True
        Dim wn_versao_corrente As Integer = 0
        Dim wn_versao_existente As Integer = 0
        Dim wc_mensagem_aguardando As String
        Dim wn_posicao As Integer

        Dim wc_senhaweb As String = ""

        exibir_aguardando()

        ' These two values feed the version comparison against the server and the version label on
        ' the main form.
        wc_versao = "6.50"
        wc_release = "C"

        wc_tipoacesso = ""
        wc_caminhonomewebservice = "/SyteLio650/ServiceSyteLio.asmx"

        wc_mensagem_aguardando = ""

        padroes_de_tela()

        '--- Carrega as Variáveis do Usuário 
        With stUsuario
            ' The disk serial is looked up using the machine name as the system returns it. Both
            ' values are upper-cased only after that lookup. The user always starts as code 1 with
            ' a blank password.
            .maquina = SystemInformation.ComputerName.ToString
            .serie = serial_hd(.maquina)
            .maquina = UCase(.maquina)
            .serie = UCase(.serie)
            .codigo = 1
            .cod_tipo = 1
            .descricao = "ADMINISTRADOR"
            .senha = ""
        End With

        ' Without parametros.xml the connection setup form opens modally. The confirm flag is
        ' cleared first, so loading continues only if the flag is True once that form closes.
        Dim wfi As New FileInfo(CurDir() & "\parametros.xml")
        If wfi.Exists = False Then
            fechar_aguardando()
            stUsoGeral.confirma = False
            abrir_form(frmConfiguraConexao, True)
        Else
            stUsoGeral.confirma = True
        End If
        Dim wl_atualizacao As Boolean
        If stUsoGeral.confirma = False Then
            wc_retorno = False
        Else
            '--- Carrega os Dados do XML de Parâmetros do Banco
            DsLocal.parametros.ReadXml(CurDir() & "\parametros.xml")

            Dim wc_conexao As String = ""
            ' Only the first row of the parameters table is read, so the XML must hold at least
            ' one row.
            With DsLocal.parametros.Rows(0)
                stUsuario.tipoconexao = .Item("tipo_conexao")
                ' Value 0 builds a direct connection string, 1 selects web-service access, and 2
                ' attaches a local database file. Any other value matches no branch, which leaves
                ' wc_conexao empty and wc_tipoacesso blank.
                Select Case .Item("tipo_conexao")
                    Case 0  ' --- DIRETA
                        wc_tipoacesso = "D"
                        ' The stored password is replaced in memory by its decrypted form.
                        ' alterar_parametros_para_Google therefore encrypts it again before
                        ' writing the file back.
                        .Item("senha_banco") = descriptografa(.Item("senha_banco"), "")
                        ' A non-blank port is appended to the server address after a comma, for
                        ' example "address,1433". Otherwise the address is used alone.
                        If Trim(.Item("porta_banco")) <> "" Then
                            wc_conexao = "User ID=" & .Item("usuario_banco") & ";PWD=" & .Item("senha_banco") & ";Initial Catalog=" & .Item("nome_banco") & ";MultipleActiveResultSets=True;Connect Timeout=20" & ";Data Source=" & .Item("endereco_banco") & "," & .Item("porta_banco")
                        Else
                            wc_conexao = "User ID=" & .Item("usuario_banco") & ";PWD=" & .Item("senha_banco") & ";Initial Catalog=" & .Item("nome_banco") & ";MultipleActiveResultSets=True;Connect Timeout=20" & ";Data Source=" & .Item("endereco_banco")
                        End If
                        wc_cnDireta = wc_conexao
                        stUsuario.localconexao = .Item("endereco_banco")
                        wc_wregcliente = ""

                    Case 1  ' --- WEB
                        wc_tipoacesso = "W"
                        wc_cnWeb = .Item("endereco_banco2") & wc_caminhonomewebservice
                        stUsuario.localconexao = .Item("endereco_banco2")
                        wn_registrocliente = .Item("registrocliente")
                        ' The registration number is wrapped before encryption; registration 123
                        ' gives "SFN123AUTO". The security key from chaveadm.txt is appended
                        ' later.
                        wc_senhaweb = "SFN" & wn_registrocliente & "AUTO"
                        wc_wregcliente = criptografa(wc_senhaweb, "CHAVE_CRIPTOGRAFIA")

                    Case 2  '--- LOCAL EXPRESS
                        wc_conexao = "Data Source=(LocalDB)\" & .Item("usuario_banco") & ";AttachDbFilename=" & .Item("endereco_banco") & ";Integrated Security=True"
                        wc_cnDireta = wc_conexao
                        stUsuario.localconexao = .Item("endereco_banco")
                        wc_wregcliente = ""

                End Select

                '--- Carrega dados Web para os Módulos de Autorun e DNE para todos os Clientes
                wc_cnWebAutorun = "http://" & wc_ip_validacao_autorun & "/SyteLioADM/Service.asmx"
                wc_cnWebDNE = "http://" & wc_ip_validacao_autorun & "/WebDNE/Service.asmx"

                '--- Carrega dados para acesso WEB Service
                wc_cnWeb = .Item("endereco_banco2") & wc_caminhonomewebservice
                wc_nomebanco = .Item("nome_banco")
            End With

            '--- Parametriza Conexão com Banco de Dados
            cn.ConnectionString = wc_conexao

            ' These are cleared before config.xml is read, so a missing file leaves them empty
            ' rather than holding stale values.
            stImporta.arquivo = ""
            stLocal.usuario = ""
            stLocal.combocliente = ""
            stLocal.backup = ""

            '--- Carrega os Dados do XML com Parâmetros Locais
            Dim wfi1 As New FileInfo(CurDir() & "\config.xml")
            If wfi1.Exists = False Then
                fechar_aguardando()
                erro_comum("Arquivo de configurações do usuário (config.xml) não encontrado.")
                wc_retorno = False
            Else
                DsLocal.config.ReadXml(CurDir() & "\config.xml")
                ' Null fields are filled with defaults first, so the assignments below never
                ' receive DBNull from the XML.
                verifica_corrige_config()
                With DsLocal.config.Rows(0)
                    stLocal.usuario = .Item("usuario")
                    stImporta.arquivo = .Item("arquivoimporta")
                    stLocal.combocliente = .Item("combocliente")
                    stDigital.pastadigitalservidor = .Item("servidor")
                    stDigital.pastadigitallocal = .Item("local")
                    stDigital.pastapadrao = .Item("padrao")
                    stDigital.preview = .Item("preview")
                    stLocal.backup = .Item("backup")
                    stLocal.perguntafechar = .Item("perguntafechar")
                    stLocal.verificarSQL = .Item("verificarSQL")
                    stLocal.skin = .Item("skin")
                End With
            End If

            '--- Verifica também as tabelas do Banco de Dados
            If stLocal.verificarSQL = "S" Then
                ' The table check runs only when the config flag is "S". The repair step defaults
                ' the flag to "N".
                If verifica_SQL() = False Then
                    wc_retorno = False
                End If
            End If


            ' Web access also requires chaveadm.txt. Its first line is appended to the encrypted
            ' registration after a "<#>" separator.
            If wc_tipoacesso = "W" Then
                Dim wfi2 As New FileInfo(CurDir() & "\chaveadm.txt")
                If wfi2.Exists = False Then
                    fechar_aguardando()
                    erro_comum("Arquivo de segurança não encontrado.")
                    wc_retorno = False
                Else
                    Dim wc_chave As String
                    Dim objReader As New StreamReader(CurDir() & "\chaveadm.txt")
                    wc_chave = objReader.ReadLine()
                    objReader.Close()
                    wc_wregcliente = wc_wregcliente & "<#>" & (wc_chave)
                End If
            End If
        End If

        If wc_retorno Then
            ' An empty control table means no license is registered. The license form opens
            ' modally, and loading goes on only if it sets wl_confirma back to True.
            If carregar_dataset() Then
                Me.WindowState = FormWindowState.Maximized
                If dsInicial.Tables("controle").Rows.Count = 0 Then
                    wl_confirma = False
                    fechar_aguardando()
                    abrir_form(frmControleLicenca, True)
                    If wl_confirma = False Then
                        wc_retorno = False
                    End If
                Else
                    wn_registrocliente = dsInicial.Tables("controle").Rows(0).Item("registro")
                    ' The migration flag column is optional. When the flag is True, the startup
                    ' always stops so the user signs in again with the rewritten parameters. The
                    ' notice appears only if the file write succeeded.
                    If dsInicial.Tables("controle").Columns.Contains("trocadatacenter") Then
                        If dsInicial.Tables("controle").Rows(0).Item("trocadatacenter") = True Then
                            If alterar_parametros_para_Google() Then
                                mensagem("Atenção!", "Seu Banco de Dados foi migrado para nosso novo Data Center." & vbNewLine & "Acesse o sistema novamente.")
                            End If
                            wc_retorno = False
                        End If
                    End If
                    If valida_licenca() = False Then
                        wc_retorno = False
                    End If
                End If
            Else
                wc_retorno = False
            End If
        End If

        If wc_retorno = True Then
            ' Both versions are reduced to digit-only integers, so "6.50" becomes 650. A server
            ' value of "6.51" would give 651 and take the out-of-date branch.
            wn_versao_corrente = versao_em_numero(wc_versao)
            wn_versao_existente = versao_em_numero(dsInicial.Tables("parametros").Rows(0).Item("versaoservidor"))
            If wn_versao_existente <> wn_versao_corrente Then
                If wn_versao_existente > wn_versao_corrente Then
                    fechar_aguardando()
                    erro_comum("SyteLio está desatualizado neste computador." & vbNewLine &
                               "Você será direcionado para a página de atualização do sistema.")
                    Dim wc_link_atualizacao As String = Trim(dsInicial.Tables("parametros").Rows(0).Item("link_atualizacao_servidor"))
                    Dim wu_link_atualizacao As Uri = Nothing
                    ' The browser opens only for an absolute http or https address. Any other
                    ' value just shows the error and stops the startup.
                    If Uri.TryCreate(wc_link_atualizacao, UriKind.Absolute, wu_link_atualizacao) AndAlso
                       (wu_link_atualizacao.Scheme = Uri.UriSchemeHttp OrElse wu_link_atualizacao.Scheme = Uri.UriSchemeHttps) Then
                        Process.Start(wu_link_atualizacao.AbsoluteUri)
                    End If
                    wc_retorno = False
                Else
                    Dim wc_retatualiza As String
                    ' An empty result from the update routine means success. Any other text is
                    ' shown as the error.
                    wc_retatualiza = atualizacao_do_sistema(wn_versao_corrente, wn_versao_existente, wc_versao, wc_nomebanco)
                    If wc_retatualiza <> "" Then
                        fechar_aguardando()
                        erro_comum(wc_retatualiza)
                        wc_retorno = False
                    Else
                        dsInicial.Tables("parametros").Rows(0).Item("versaoservidor") = wc_versao
                        dsInicial.Tables("parametros").Rows(0).Item("versaocorreta") = wc_versao
                        ' Accepting the changes marks the updated version fields as unmodified in
                        ' the dataset.
                        dsInicial.Tables("parametros").Rows(0).AcceptChanges()
                    End If
                End If
            End If
        End If

        wl_atualizacao = False
        If wc_retorno = True Then
            '--- Cria Combo de Clientes para Tela Inicial
            inicializa_combo_tipo_cliente()

            '--- Carrega Variáveis com dados do dataset para facilitar o acesso 
            inicializa_variavies_tipo()

            Dim wc_nomecorretora As String
            With dsInicial.Tables("parametros").Rows(0)

                '--- Carrega informação da versão na tela inicial
                If wc_release = "" Then
                    If .Item("versaocorreta") <> .Item("versaoservidor") Then
                        lblVersao.ForeColor = Color.Red
                        lblVersao.Text = "Versão " & dsInicial.Tables("parametros").Rows(0).Item("versaoservidor") & " (DESATUALIZADA)"
                        wl_atualizacao = True
                    Else
                        lblVersao.ForeColor = Color.Black
                        lblVersao.Text = "Versão " & dsInicial.Tables("parametros").Rows(0).Item("versaoservidor")
                    End If
                Else
                    If .Item("versaocorreta") <> .Item("versaoservidor") Then
                        lblVersao.ForeColor = Color.Red
                        lblVersao.Text = "Versão " & dsInicial.Tables("parametros").Rows(0).Item("versaoservidor") & " " & wc_release & " (DESATUALIZADA)"
                        wl_atualizacao = True
                    Else
                        lblVersao.ForeColor = Color.Black
                        lblVersao.Text = "Versão " & dsInicial.Tables("parametros").Rows(0).Item("versaoservidor") & " " & wc_release
                    End If
                End If


                ' Older databases may lack the backup date column. Today's date is used then, so
                ' the backup notice starts from the current day.
                If dsInicial.Tables("parametros").Columns.Contains("databackup") Then
                    wd_dataultimobackup = data12(.Item("databackup"))
                Else
                    wd_dataultimobackup = data12(Date.Today)
                End If
                aviso_bakup_tela_inicial(wd_dataultimobackup)

                ' Region 1 is the default when the column is absent. A code other than 1 or 2
                ' leaves the region labels unchanged.
                If dsInicial.Tables("parametros").Columns.Contains("regiao") Then
                    stRegiao.codigo = .Item("regiao")
                Else
                    stRegiao.codigo = 1
                End If

                Select Case stRegiao.codigo
                    Case 1
                        stRegiao.literal_cpf = "CPF"
                        stRegiao.literal_cnpj = "CNPJ"
                        stRegiao.literal_moeda = "R$"
                        stRegiao.literal_iof = "IOF"
                    Case 2
                        stRegiao.literal_cpf = "NIF"
                        stRegiao.literal_cnpj = "NIF"
                        stRegiao.literal_moeda = "AKz"
                        stRegiao.literal_iof = "IS"
                End Select

            End With

            '--- Recupera Nome da Corretora
            wc_nomecorretora = "CORRETORA DE SEGUROS"
            ' The generic title stays when the stored name is null or only blanks. Otherwise the
            ' trimmed name becomes the window caption.
            If IsDBNull(dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) = False Then
                If Trim(dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) <> "" Then
                    wc_nomecorretora = Trim(dsInicial.Tables("parametros_corretora").Rows(0).Item("nome"))
                End If
            End If
            Me.Text = wc_nomecorretora

        End If

        If wc_retorno Then
            deletar_arquivos_digitais_temporarios()

            ' Online file storage is off, with a blank folder, for databases without this column.
            ' The folder column is read only when the flag column exists.
            If dsInicial.Tables("parametros").Columns.Contains("arquivosonline") Then
                stDigital.arquivosonline = dsInicial.Tables("parametros").Rows(0).Item("arquivosonline")
                stDigital.pasta_google = dsInicial.Tables("parametros").Rows(0).Item("pasta_google")
            Else
                stDigital.arquivosonline = False
                stDigital.pasta_google = ""
            End If


        End If


        fechar_aguardando()

        carrega_parametros_locais = wc_retorno
    End Function


    ''' <summary>
    ''' Fills each null field of the first config row with a default. The file is rewritten only
    ''' when at least one field changed, so an already complete config is not written again. The
    ''' function always returns True.
    ''' </summary>
    Public Function verifica_corrige_config() As Boolean

        Dim wl_config_modificado As Boolean = False
        Dim wr As DataRow = DsLocal.config.Rows(0)

        If IsDBNull(wr!servidor) Then
            wr!servidor = ""
            wl_config_modificado = True
        End If
        If IsDBNull(wr!local) Then
            wr!local = ""
            wl_config_modificado = True
        End If
        If IsDBNull(wr!padrao) Then
            wr!padrao = ""
            wl_config_modificado = True
        End If
        If IsDBNull(wr!usuario) Then
            wr!usuario = "ADMINISTRADOR"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!arquivoimporta) Then
            wr!arquivoimporta = ""
            wl_config_modificado = True
        End If
        If IsDBNull(wr!combocliente) Then
            wr!combocliente = "0;"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!preview) Then
            wr!preview = "true"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!backup) Then
            wr!backup = "c:\SyteLio"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!perguntafechar) Then
            wr!perguntafechar = "N"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!verificarSQL) Then
            wr!verificarSQL = "N"
            wl_config_modificado = True
        End If
        If IsDBNull(wr!skin) Then
            wr!skin = "WXI"
            wl_config_modificado = True
        End If
        ' A missing first-skin marker forces the skin to the default too, overriding any skin
        ' value already stored. The marker is then set, so this reset applies only while the
        ' marker is null.
        If IsDBNull(wr!primeiraskin) Then
            wr!primeiraskin = "NAO"
            wr!skin = "WXI"
            wl_config_modificado = True
        End If
        wr = Nothing
        If wl_config_modificado = True Then
            DsLocal.config.WriteXml(CurDir() & "\config.xml")
        End If

        verifica_corrige_config = True

    End Function

    ''' <summary>
    ''' Encrypts the in-memory password again and points the web address at the validation host. It
    ''' then saves parametros.xml, so the next startup reads the new settings. Any exception shows a
    ''' support message and returns False; the caller then skips its migration notice.
    ''' </summary>
    Public Function alterar_parametros_para_Google() As Boolean

        Try
            DsLocal.parametros.Rows(0).Item("senha_banco") = criptografa(DsLocal.parametros.Rows(0).Item("senha_banco"), "")
            DsLocal.parametros.Rows(0).Item("endereco_banco2") = "http://" & wc_ip_validacao_autorun
            DsLocal.parametros.WriteXml(CurDir() & "\parametros.xml")
            Return True
        Catch ex As Exception
            mensagem("Atenção!", "Falha na gravação do arquivo PARAMETROS.XML. Entre em contato com o Suporte.")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Keeps only the digit characters in their original order and converts the joined string to an
    ''' integer. For example, " 6.50 " is trimmed, the dot is dropped and the result is 650. Letters
    ''' and other symbols are ignored the same way.
    ''' </summary>
    Public Function versao_em_numero(ByVal wc_versao As String) As Integer
        Dim wn_posicao As Integer
        Dim wn_retorno As Integer = 0
        Dim wc_caracter As String
        Dim wc_retorno As String = ""

        wc_versao = Trim(wc_versao)

        For wn_posicao = 1 To Len(wc_versao)
            wc_caracter = Mid(wc_versao, wn_posicao, 1)

            If wc_caracter = "0" Or wc_caracter = "1" Or wc_caracter = "2" Or wc_caracter = "3" Or wc_caracter = "4" Or
              wc_caracter = "5" Or wc_caracter = "6" Or wc_caracter = "7" Or wc_caracter = "8" Or wc_caracter = "9" Then
                wc_retorno = wc_retorno & wc_caracter
            End If
        Next

        wn_retorno = wc_retorno
        versao_em_numero = wn_retorno

    End Function


End Class
