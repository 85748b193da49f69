' Runs database work for a client database chosen by a registration string: a staged schema
' upgrade, recording a licence row with an optional computer row, and reading the controle and
' parametros_sistema tables. Each method builds its SqlConnection from
' string_conexao(wc_registro), so the same registration string selects the target database for
' every call. The two writing methods share one pattern: prepare commands, open with abrir_cnSQL,
' begin a transaction, attach every command to it, execute, then commit or roll back and close
' with fechar_cn. Writing methods answer through a one-row dsRetornoWeb.retornoDataTable whose
' mensagem and vf columns carry the text and the success flag, while reading methods return a
' DataTable named retorno whose columns are cleared when the query fails.
Partial Module webservicelocal
    ''' <summary>
    ''' Upgrades the schema in steps keyed by wn_versaosql, which encodes the version times 100 as
    ''' the refusal message shows (450 stands for 4.50). Each If block applies the changes for
    ''' databases below its threshold, so a database at 470 skips the 4.60 and 4.70 blocks and
    ''' starts at the 4.80 check. All steps and the final stamp of wc_versaoexe share one
    ''' transaction, so any failing statement rolls back every change and leaves the version columns
    ''' as they were. wn_versaoexe and wc_nomebanco are not read in this method.
    ''' </summary>
    Public Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaoexe As Integer, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String, ByVal wc_nomebanco As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        ' The result row is added before any check so that every return path, including the early
        ' exits, hands back exactly one row with mensagem and vf set.
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        ' Databases below 450 are refused before any connection is opened; for example 449 returns
        ' vf False with the support message and touches nothing.
        If wn_versaosql < 450 Then
            retorno.Rows(0).Item("mensagem") = "Versões inferiores a 4.50 devem ser atualizadas pelo nosso Suporte."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End If

        '============ INICIO DO PROCESSO
        Dim cmdversao As New SqlClient.SqlCommand
        cmdversao.Connection = cn
        ' Both columns receive the same executable version string through one parameter. This
        ' command runs only after every upgrade block has succeeded and inside the same
        ' transaction, so the stored version advances only together with the schema changes.
        cmdversao.CommandText = "update parametros_sistema set versaoservidor=@pversao,versaocorreta=@pversao"
        cmdversao.Parameters.Add("pversao", SqlDbType.VarChar)
        cmdversao.Parameters("pversao").Value = wc_versaoexe
        '============ OS OBJETOS ABAIXO SERAO UTILIZADOS NA TROCA DE VERSOES QUE EXIGEM ALTERACOES NA ESTRUTURA
        'O PROCEDIMENTO SERA TODO COM RETORNO DE TRANSACTION
        Dim cmdtroca As New SqlClient.SqlCommand
        ' One command object is reused for every upgrade statement by reassigning CommandText; it
        ' carries no parameters, so each statement is a literal SQL string executed as written.
        cmdtroca.Connection = cn
        '======
        Dim transacao As SqlClient.SqlTransaction
        ' Opening the connection and beginning the transaction sit in their own Try so a
        ' connection failure returns a fixed message without attempting a rollback, since no
        ' transaction exists yet at that point.
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmdversao.Transaction = transacao
            ' Both commands must be bound to the transaction before they execute; SqlClient
            ' refuses to run a command on a connection with a pending local transaction unless the
            ' command's Transaction property is set to it.
            cmdtroca.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try
        Try
            ' The 4.60 block adds a franchise row, access entries, the employee tables
            ' func_funcao, func_escolaridade, func_status, func_tipo and func_cadastro with their
            ' seed rows and error messages, and digital origin 12 with its document types. These
            ' inserts have no existence guard, so if a table rejects a duplicate key the exception
            ' reaches the outer Catch and the whole upgrade is rolled back.
            If wn_versaosql < 460 Then
                cmdtroca.CommandText = "insert into a_franquia (codigo,descricao,id_importacao) values (13,'REDUZIDA 100% DESC',0)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (100310,'PRINCIPAL - OUTRAS OPÇÕES - CADASTRO DE FUNCIONÁRIOS')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (400115,'CONSULTAS - SEGUROS - LOCAIS DE RISCO')"
                cmdtroca.ExecuteNonQuery()
                'funcionários
                cmdtroca.CommandText = "create table func_funcao (codigo int identity(1,1) primary key,descricao varchar(50))"
                cmdtroca.ExecuteNonQuery()
                ' The constraint name wraps an identifier between NVRI_ and _NVRF, and the
                ' identifier matches the restricao value inserted into mensagem_erro by the next
                ' statement, which pairs the constraint with the text shown for its violation. The
                ' same pairing recurs for each named constraint below.
                cmdtroca.CommandText = "alter table func_funcao add constraint NVRI_FUNCFUNCAO_DESCRICAO_UN_NVRF unique(descricao)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('FUNCFUNCAO_DESCRICAO_UN','JÁ EXISTE UMA FUNÇÃO COM ESTA DESCRIÇÃO.')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_funcao (descricao) values ('SECRETÁRIA')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_funcao (descricao) values ('ANALISTA DE SINISTRO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_funcao (descricao) values ('AUXILIAR ADMINISTRATIVO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_funcao (descricao) values ('PRODUTOR')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_funcao (descricao) values ('OFFICE BOY')"
                cmdtroca.ExecuteNonQuery()
                'escolaridades
                cmdtroca.CommandText = "create table func_escolaridade (codigo int primary key,descricao varchar(30))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table func_escolaridade add constraint NVRI_FUNCESCOLARIDADE_DESCRICAO_UN_NVRF unique(descricao)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('FUNCESCOLARIDADE_DESCRICAO_UN','JÁ EXISTE UMA ESCOLARIDADE COM ESTA DESCRIÇÃO.')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (1,'NÃO INFORMADO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (2,'PRIMEIRO GRAU COMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (3,'PRIMEIRO GRAU INCOMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (4,'SEGUNDO GRAU COMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (5,'SEGUNDO GRAU INCOMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (6,'TERCEIRO GRAU COMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (7,'TERCEIRO GRAU INCOMPLETO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_escolaridade (codigo,descricao) values (8,'PÓS GRADUAÇÃO')"
                cmdtroca.ExecuteNonQuery()
                'status
                cmdtroca.CommandText = "create table func_status (codigo int primary key,descricao varchar(10))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_status (codigo,descricao) values (1,'ATIVO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_status (codigo,descricao) values (2,'INATIVO')"
                cmdtroca.ExecuteNonQuery()
                'tipo
                cmdtroca.CommandText = "create table func_tipo (codigo int primary key,descricao varchar(10))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_tipo (codigo,descricao) values (1,'EFETIVO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into func_tipo (codigo,descricao) values (2,'TEMPORÁRIO')"
                cmdtroca.ExecuteNonQuery()
                'cadastro
                cmdtroca.CommandText = "create table func_cadastro (codigo int identity(1,1) primary key,nome varchar(60),cod_funcao int,cod_status int references func_status(codigo),cod_tipo int references func_tipo(codigo),cod_sexo int references a_sexo(codigo),cod_ecivil int references a_ecivil(codigo),cod_escolaridade int references func_escolaridade(codigo),salario decimal(10,2),nascimento date,admissao date,demissao date,motivodemissao varchar(max),cpf varchar(14),rg_numero varchar(15),rg_data date,carteiratrabalho varchar(30),pis varchar(30),nomepai varchar(60),nomemae varchar(60),naturalidade varchar(60),obs varchar(max),cep varchar(09),tipologradouro varchar(10),logradouro varchar(60),numero varchar(10),complemento varchar(20),bairro varchar(40),cidade varchar(40),estado varchar(02),email varchar(60),fones varchar(60))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table func_cadastro add constraint NVRI_FUNCCADASTRO_NOME_UN_NVRF unique(nome)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table func_cadastro add constraint NVRI_FUNCCADASTRO_FUNCAO_RE_NVRF FOREIGN KEY (cod_funcao) references func_funcao(codigo)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('FUNCCADASTRO_NOME_UN','JÁ EXISTE UM FUNCIONÁRIO COM ESTE NOME.')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('FUNCCADASTRO_FUNCAO_RE','FUNÇÃO NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO USADA EM CADASTRO DE FUNCINÁRIO.')"
                cmdtroca.ExecuteNonQuery()
                '=======
                cmdtroca.CommandText = "insert into digital_origem (chave,prefixo,descricao) values (12,'F','FUNCIONÁRIOS')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (12,'RG')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (12,'CPF')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (12,'CERTIDÃO DE NASCIMENTO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (12,'COMPROVANTE DE ENDEREÇO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (12,'CARTEIRA DE TRABALHO')"
                cmdtroca.ExecuteNonQuery()
                'FUNÇÕES DO FUNCIONÁRIO
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (500430,'CADASTROS - OUTROS - FUNÇÕES FUNCIONÁRIOS')"
                cmdtroca.ExecuteNonQuery()
                '=========
                wn_versaosql = 460
            End If

            ' A block that ends by raising wn_versaosql lets the following threshold checks see
            ' the version just reached; starting at 455, for instance, the 4.60 block sets 460,
            ' and the 4.70 block still runs because 460 is below 470.
            If wn_versaosql < 470 Then
                'ALTERAÇÃO DO CÓDIGO DE SERIE DE APÓLICES: 6 DÍGITOS
                cmdtroca.CommandText = "alter table seg_proposta alter column numeropasta varchar(15)"
                cmdtroca.ExecuteNonQuery()
                'ALTERA O CÓDIGO DO CLIENTE PARA 6 DÍGITOS
                cmdtroca.CommandText = "alter table clientes alter column codigocliente varchar(06)"
                cmdtroca.ExecuteNonQuery()
                'REESCREVE OS CÓDIGOS DE CLIENTES POSTERIORES A 4.6 COM COMPLEMENTO DE 0 NA FRENTE
                cmdtroca.CommandText = "update clientes set codigocliente='0'+codigocliente where codigocliente<>''"
                cmdtroca.ExecuteNonQuery()
                '============
                wn_versaosql = 470
            End If

            ' This threshold runs no statements; it only advances the working version to 480.
            If wn_versaosql < 480 Then
                'procedimento aguardando mudança de versão para prosseguimento
                wn_versaosql = 480
            End If

            If wn_versaosql < 490 Then
                ' The IF NOT EXISTS guard turns the insert into a no-op when code 11 is already
                ' present, so this step cannot fail on a duplicate key.
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM a_combustivel WHERE codigo=11) insert into a_combustivel (codigo,descricao) values (11,'GASOLINA/ÁLCOOL/ELÉTRICO')"
                cmdtroca.ExecuteNonQuery()
                wn_versaosql = 490
            End If

            If wn_versaosql < 495 Then
                cmdtroca.CommandText = "alter table mail_painel alter column copia varchar(500)"
                cmdtroca.ExecuteNonQuery()
                'parcela cancelada
                cmdtroca.CommandText = "create table com_cancelada (codigo int identity(1,1) primary key,cod_parcela int,motivocancela varchar(300))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table com_cancelada add constraint NVRI_COMCANCELADA_CODPARCELA_RE_NVRF FOREIGN KEY (cod_parcela) REFERENCES com_parcelas(codigo)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('COMCANCELADA_CODPARCELA_RE','PARCELA INFORMAÇÃO DE CANCELAMENTO. NÃO PODE SER EXCLUÍDA.')"
                cmdtroca.ExecuteNonQuery()

                wn_versaosql = 495
            End If

            If wn_versaosql < 500 Then
                'TAMANHO DEFINITIVO DO CÓDIGO DE ENDOSSO
                cmdtroca.CommandText = "alter table seg_proposta alter column nendosso varchar(25)"
                cmdtroca.ExecuteNonQuery()

                wn_versaosql = 500
            End If

            If wn_versaosql < 510 Then
                'franquia 300% DA obrigatória
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM a_franquia WHERE codigo=14) insert into a_franquia (codigo,descricao,id_importacao) values (14,'300% DA OBRIGATÓRIA',0)"
                ' Guarded like the fuel insert, so an existing franchise code 14 is left as it is.
                cmdtroca.ExecuteNonQuery()
                'parametro para abertura de multiplas janelas
                cmdtroca.CommandText = "INSERT INTO parametros_opcoes (codigo,descricao,valor) values (18,'PERMITIR ABERTURA DE MÚLTIPLAS JANELAS DO SISTEMA SIMULTÂNEAMENTE',0)"
                cmdtroca.ExecuteNonQuery()
                'agenda:horário inicial de trabalho
                cmdtroca.CommandText = "alter table usuarios add agenda_horario int default 0 "
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update usuarios set agenda_horario=0"
                cmdtroca.ExecuteNonQuery()
                'cor roxo para agenda
                cmdtroca.CommandText = "insert into a_cores (descricao,ordem) values ('ROXO',1)"
                cmdtroca.ExecuteNonQuery()
                'duplicar cadastro do cliente
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (100239,'PRINCIPAL - CLIENTE SELECIONADO - DUPLICAR CADASTRO')"
                cmdtroca.ExecuteNonQuery()
                'apelido do cliente
                cmdtroca.CommandText = "alter table clientes add apelidocliente varchar(30) default ''"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update clientes set apelidocliente=''"
                cmdtroca.ExecuteNonQuery()
                ' Only the mail field whose description is exactly NOME DO CLIENTE is renamed, so
                ' the field label covers both name and the new apelidocliente column.
                cmdtroca.CommandText = "update mail_campos set descricao='NOME/APELIDO DO CLIENTE' where descricao='NOME DO CLIENTE'"
                cmdtroca.ExecuteNonQuery()
                'bco sicredi
                cmdtroca.CommandText = "if not exists (select * from a_banco where codigo=748) insert into a_banco (codigo,descricao) values (748,'BANCO SICREDI')"
                cmdtroca.ExecuteNonQuery()
                'expurgar arquivo de extrato após recum. comissão
                cmdtroca.CommandText = "alter table com_extrato add dtrecebecomissao date"
                cmdtroca.ExecuteNonQuery()
            End If

            If wn_versaosql < 520 Then
                'horario restrito para usuário
                cmdtroca.CommandText = "alter table usuarios add horariorestrito bit default 0"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update usuarios set horariorestrito=0"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table usuarios add horaincial time"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table usuarios add horafinal time"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update usuarios set horaincial='00:00',horafinal='00:00'"
                cmdtroca.ExecuteNonQuery()

                ' inserir acesso deste menu para todos os usuários / primeiro os administradores(ja feito nas rotinas do sistema)
                'PADRONIZAR COBERTURAS E CLÁUSULAS
                cmdtroca.CommandText = "insert into acesso_opcao (codigo,cod_principal,descricao) values (100280015,100280,'PROPOSTA')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into acesso_opcao (codigo,cod_principal,descricao) values (100110115,100110,'PADRONIZAR COBERTURAS E CLÁUSULAS')"
                cmdtroca.ExecuteNonQuery()
                'incluir lote
                cmdtroca.CommandText = "insert into acesso_opcao (codigo,cod_principal,descricao) values (1055,10,'INCLUIR LOTE')"
                cmdtroca.ExecuteNonQuery()
            End If

            If wn_versaosql < 600 Then
                'DIGITAL DAS PROPOSTAS
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM acesso_opcao WHERE codigo=100210045) insert into acesso_opcao (codigo,cod_principal,descricao) values (100210045,100210,'DIGITAL PROPOSTA')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM acesso_opcao WHERE codigo=100280035) insert into acesso_opcao (codigo,cod_principal,descricao) values (100280035,100280,'DIGITAL PROPOSTA')"
                cmdtroca.ExecuteNonQuery()
                'MENUS PERSONALIZADOS CUSTOMIZADOS PARA O USUÁRIO
                'menus
                cmdtroca.CommandText = "create table acesso_personalizado (codigo int identity(1,1) primary key,descricao varchar(30) unique,padrao bit default 0)"
                cmdtroca.ExecuteNonQuery()
                'itens do menu
                cmdtroca.CommandText = "create table acesso_personalizado_item (codigo int identity(1,1) primary key,cod_menu int references acesso_personalizado(codigo),cod_acessoprincipal int references acesso_principal(codigo),cod_ordem int)"
                cmdtroca.ExecuteNonQuery()
                'usuarios associados ao menu
                cmdtroca.CommandText = "create table acesso_personalizado_usuario (codigo int identity(1,1) primary key,cod_menu int references acesso_personalizado(codigo),cod_usuario  int)"
                cmdtroca.ExecuteNonQuery()
                ' cod_usuario gets its foreign key as a named constraint so that deleting a user
                ' who has a custom menu maps to the message inserted next.
                cmdtroca.CommandText = "alter table acesso_personalizado_usuario add constraint NVRI_ACESSOPERSONALIZADO_USUARIO_RE_NVRF FOREIGN KEY (cod_usuario) references usuarios(codigo)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('ACESSOPERSONALIZADO_USUARIO_RE','USUÁRIO NÃO PODE SER EXCLUÍDO, POIS TEM MENU PERSONALIZADO CONFIGURADO.')"
                cmdtroca.ExecuteNonQuery()
                'acessos
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (600145,'MANUTENÇÃO - MENU PERSONALIZADO - GERENCIAR MENU')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into acesso_principal (codigo,descricao) values (600146,'MANUTENÇÃO - MENU PERSONALIZADO - ATRIBUIR AO USUÁRIO')"
                cmdtroca.ExecuteNonQuery()
                ' restrito follows the same add-then-update pattern as other new columns, giving
                ' it 0 for any rows in acesso_personalizado_usuario.
                cmdtroca.CommandText = "alter table acesso_personalizado_usuario add restrito bit default 0"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update acesso_personalizado_usuario set restrito=0"
                cmdtroca.ExecuteNonQuery()

                'edição de vigência por ID especif 
                cmdtroca.CommandText = "INSERT INTO parametros_opcoes (codigo,descricao,valor) values (19,'APENAS USUÁRIO ADMINISTRADOR PODE ALTERAR VIGÊNCIA DO SEGURO',0)"
                cmdtroca.ExecuteNonQuery()
                ' Changing the column type makes SQL Server convert the stored values; a value
                ' that cannot be converted to date makes the statement fail and rolls back the
                ' upgrade.
                cmdtroca.CommandText = "alter table seg_proposta alter column dtfinalvig date"
                cmdtroca.ExecuteNonQuery()
                'reordenação de gestão de pastas digitais
                cmdtroca.CommandText = "alter table digital add ordemdigital int"
                cmdtroca.ExecuteNonQuery()
                ' Each digital row's new ordering value starts equal to its chave, so the existing
                ' order by key is kept until items are reordered.
                cmdtroca.CommandText = "update digital set ordemdigital=chave"
                cmdtroca.ExecuteNonQuery()
                'consulta de parcelas 
                cmdtroca.CommandText = "if not exists (select * from acesso_principal where codigo=400125) insert into acesso_principal (codigo,descricao) values (400125,'CONSULTAS - SEGUROS - PARCELAS DO CLIENTE')"
                cmdtroca.ExecuteNonQuery()
                'origem FORNECEDORES
                cmdtroca.CommandText = "insert into digital_origem (chave,prefixo,descricao) values (13,'K','FORNECEDORES')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (13,'OUTROS')"
                cmdtroca.ExecuteNonQuery()


                'DIGITAL DAS PROPOSTAS
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM acesso_opcao WHERE codigo=100210045) insert into acesso_opcao (codigo,cod_principal,descricao) values (100210045,100210,'DIGITAL PROPOSTA')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM acesso_opcao WHERE codigo=100280035) insert into acesso_opcao (codigo,cod_principal,descricao) values (100280035,100280,'DIGITAL PROPOSTA')"
                cmdtroca.ExecuteNonQuery()
            End If

            If wn_versaosql < 610 Then

            End If

            If wn_versaosql < 620 Then

                'HISTÓRICO FINANCEIRO
                cmdtroca.CommandText = "create table ch_historicofinanceiro (codigo int identity(1,1) primary key,cod_proposta int,cod_usuario int,dtcadastro date,descricao varchar(1000))"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table ch_historicofinanceiro add constraint NVRI_CHHISTORICOFINANCEIRO_CODPROPOSTA_RE_NVRF FOREIGN KEY (cod_proposta) REFERENCES seg_proposta(chave)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('CHHISTORICOFINANCEIRO_CODPROPOSTA_RE','PROPOSTA NÃO PODE SER EXCLUÍDA, POIS TEM HISTÓRICO FINANCEIRO CADASTRADO.')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table ch_historicofinanceiro add constraint NVRI_CHHISTORICOFINANCEIRO_USUARIO_RE_NVRF FOREIGN KEY (cod_usuario) REFERENCES usuarios(codigo)"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('CHHISTORICOFINANCEIRO_USUARIO_RE','USUÁRIO NÃO PODE SER EXCLUÍDO, POIS TEM HISTÓRICO FINANCEIRO CADASTRADO.')"
                cmdtroca.ExecuteNonQuery()
                'acesso
                cmdtroca.CommandText = "insert into acesso_opcao (codigo,cod_principal,descricao) values (4090,40,'HISTÓRICO FINANCEIRO')"
                cmdtroca.ExecuteNonQuery()
                ' Origin 14 is created with prefix V and one generic document type, matching the
                ' pattern used for origins 12 and 13.
                cmdtroca.CommandText = "insert into digital_origem (chave,prefixo,descricao) values (14,'V','HISTÓRICO FINANCEIRO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into digital_doc (chaveorigem,descricao) values (14,'OUTROS')"
                cmdtroca.ExecuteNonQuery()
            End If

            If wn_versaosql < 630 Then

            End If

            If wn_versaosql < 640 Then

                'COMBUSTÍVEL: DIESEL/ELÉTRICO
                cmdtroca.CommandText = "IF not EXISTS (SELECT * FROM a_combustivel WHERE codigo=12) insert into a_combustivel (codigo,descricao) values (12,'DIESEL/ELÉTRICO')"
                cmdtroca.ExecuteNonQuery()
                'produtores: campos para pix
                'nova tabela
                cmdtroca.CommandText = "create table produtores_tipopix (codigo int primary key,descricao varchar(10))"
                cmdtroca.ExecuteNonQuery()
                ' Code 0 must be seeded before the produtores column below, since that column
                ' defaults to 0 and references this table; without the row, setting existing
                ' producers to 0 would violate the foreign key.
                cmdtroca.CommandText = "insert into produtores_tipopix (codigo,descricao) values (0,'INDEFINIDO')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into produtores_tipopix (codigo,descricao) values (1,'CPF/CNPJ')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into produtores_tipopix (codigo,descricao) values (2,'CELULAR')"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "insert into produtores_tipopix (codigo,descricao) values (3,'E-MAIL')"
                cmdtroca.ExecuteNonQuery()
                'campos da tabela Produtores
                cmdtroca.CommandText = "alter table produtores add cod_tipopix int references produtores_tipopix(codigo) default 0"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update produtores set cod_tipopix=0"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "alter table produtores add chavepix varchar(30) default ''"
                cmdtroca.ExecuteNonQuery()
                cmdtroca.CommandText = "update produtores set chavepix=''"
                cmdtroca.ExecuteNonQuery()

                wn_versaosql = 640
            End If

            If wn_versaosql < 650 Then
                'aceitar formularios bonus via api/grow
                cmdtroca.CommandText = "IF OBJECT_ID('dbo.api_token', 'U') IS NULL BEGIN CREATE TABLE dbo.api_token (dToken DATETIME NOT NULL DEFAULT GETDATE(),vToken varchar(36) NOT NULL) ALTER TABLE dbo.api_token ADD CONSTRAINT PK_api_token PRIMARY KEY (vToken) END"
                cmdtroca.ExecuteNonQuery()
            End If


            'somente se for a ultima instrução, ou seja, a do controle de versao é que será usada no command de troca de versao 
            cmdversao.ExecuteNonQuery()
            'faz a troca de versao
            'commit das transacoes individuais e controle de versao
            transacao.Commit()
            'fecha conexao
            fechar_cn(cn)
            ' Success is written only after the version stamp, the commit and the close have all
            ' returned without throwing.
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            ' The rollback sits in its own Try: if rolling back throws, for example because the
            ' connection is gone, the inner Catch still closes the connection and replaces the
            ' message with the generic communication text.
            Try
                transacao.Rollback()
                fechar_cn(cn)
                ' The user-facing message is produced by mensagem_erro_comum from the registration
                ' string and the raw exception text instead of showing ex.Message directly.
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch exc As Exception
                fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        ' Reached after success or after a handled failure; vf tells the caller which one
        ' happened.
        Return retorno

    End Function

    ''' <summary>
    ''' Writes one controle row for a client licence and, when wl_incluircomputador is True, one
    ''' computadores row for the machine, both in one transaction so neither is kept if the other
    ''' fails. serie is Senhas.criptografa of the licence keyed by strzeron of the client code with
    ''' 4, and chavedata is Senhas.criptografa of format_data of tomorrow with a fixed key. dataweb
    ''' stores tomorrow's date, so a call made on day D stores D plus one in dataweb and the
    ''' encrypted text of that same day in chavedata.
    ''' </summary>
    Public Function frmControleLicenca_GravaLocal(ByVal wc_registro As String, ByVal wn_codigocliente As Integer, ByVal wc_registrocliente As String, ByVal wc_licenca As String,
                                                  ByVal wc_maquina As String, ByVal wc_serie As String, ByVal wl_incluircomputador As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False

        '============ INICIO DO PROCESSO
        Dim cmdcontrole As New SqlClient.SqlCommand
        cmdcontrole.Connection = cn
        ' The parameters are typed but given no size, so SqlClient infers each VarChar length from
        ' the value assigned to it.
        cmdcontrole.CommandText = "insert into controle (codigocliente,registro,licenca,serie,dataweb,chavedata) values (@pcodigocliente,@pregistro,@plicenca,@pserie,@pdataweb,@pchavedata)"
        cmdcontrole.Parameters.Add("pcodigocliente", SqlDbType.Int)
        cmdcontrole.Parameters.Add("pregistro", SqlDbType.VarChar)
        cmdcontrole.Parameters.Add("plicenca", SqlDbType.VarChar)
        cmdcontrole.Parameters.Add("pserie", SqlDbType.VarChar)
        cmdcontrole.Parameters.Add("pdataweb", SqlDbType.Date)
        cmdcontrole.Parameters.Add("pchavedata", SqlDbType.VarChar)

        cmdcontrole.Parameters("pcodigocliente").Value = wn_codigocliente
        cmdcontrole.Parameters("pregistro").Value = wc_registrocliente
        cmdcontrole.Parameters("plicenca").Value = wc_licenca
        cmdcontrole.Parameters("pserie").Value = Senhas.criptografa(wc_licenca, strzeron(wn_codigocliente, 4))
        cmdcontrole.Parameters("pdataweb").Value = Today.AddDays(1)
        ' Today is read again here, and the same one-day offset is applied so chavedata is derived
        ' from the date written to dataweb.
        cmdcontrole.Parameters("pchavedata").Value = Senhas.criptografa(format_data(Today.AddDays(1)), "6971")

        Dim cmdcomp As New SqlClient.SqlCommand
        cmdcomp.Connection = cn
        cmdcomp.CommandText = "insert into computadores (nome,serie,autorizado) values (@pnome,@pserie,@pautorizado)"
        cmdcomp.Parameters.Add("pnome", SqlDbType.VarChar)
        cmdcomp.Parameters.Add("pserie", SqlDbType.VarChar)
        cmdcomp.Parameters.Add("pautorizado", SqlDbType.Bit)
        '
        cmdcomp.Parameters("pnome").Value = wc_maquina
        cmdcomp.Parameters("pserie").Value = wc_serie
        ' Every computer recorded through this method is stored with autorizado set to True; the
        ' machine's serie comes from wc_serie unchanged.
        cmdcomp.Parameters("pautorizado").Value = True
        '
        '=====
        Dim transacao As SqlClient.SqlTransaction
        ' As in the upgrade method, opening and beginning the transaction are separated so a
        ' connection failure returns a fixed message with no rollback attempted.
        Try
            abrir_cnSQL(cn)
            transacao = cn.BeginTransaction
            cmdcontrole.Transaction = transacao
            cmdcomp.Transaction = transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try
        Try
            cmdcontrole.ExecuteNonQuery()
            ' cmdcomp is always prepared, but only this flag decides whether its insert runs
            ' inside the transaction.
            If wl_incluircomputador Then
                cmdcomp.ExecuteNonQuery()
            End If
            'commit das transacoes individuais e controle de versao
            transacao.Commit()
            'fecha conexao
            fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = ""
            retorno.Rows(0).Item("vf") = True

        Catch ex As Exception
            Try
                transacao.Rollback()
                fechar_cn(cn)
                ' The message comes from mensagem_erro_comum, given the registration string and
                ' the exception text.
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
            Catch exc As Exception
                ' When the rollback itself throws, the generic communication message replaces the
                ' error text and vf stays False.
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return retorno
    End Function

    'login tabela controle
    Public Function dsLogin_controle(ByVal wc_registro As String) As DataTable
        ' Returns every row of controle in a DataTable named retorno. SqlDataAdapter.Fill opens a
        ' closed connection and closes it again afterwards, so no explicit open or close is
        ' needed. On any failure the columns are cleared, so a caller can tell a failed read from
        ' an empty controle table, which still comes back with its columns.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno") : Dim da As SqlClient.SqlDataAdapter
        Dim vComando As New SqlClient.SqlCommand
        vComando.Connection = cn
        vComando.CommandText = "select * from controle"
        Try
            da = New SqlClient.SqlDataAdapter(vComando)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function

    'parâmetros_sistema
    Public Function dsCadastros_parametros_sistema(ByVal wc_registro As String) As DataTable
        ' Reads all of parametros_sistema the same way, including the versaoservidor and
        ' versaocorreta columns that atualiza_versao_sistema writes; a failed read comes back with
        ' its columns cleared.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno") : Dim da As SqlClient.SqlDataAdapter
        Dim vComando As New SqlClient.SqlCommand
        vComando.Connection = cn
        vComando.CommandText = "select * from parametros_sistema"
        Try
            da = New SqlClient.SqlDataAdapter(vComando)
            da.Fill(dt)
        Catch ex As Exception
            dt.Columns.Clear()
        End Try
        Return dt
    End Function


End Module
