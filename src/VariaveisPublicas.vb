' Holds the application-wide state as public module fields: one shared SqlConnection, connection
' and version strings, scratch values for passing codes, descriptions and confirmation messages,
' Google Drive credential and service objects, and one instance of each structure declared below.
' Module members can be used anywhere without qualification, so whatever code assigns a field here
' and whatever code reads it later see the same single value, and the order in which they run
' decides what the reader gets. Each structure groups the fields for one area such as clients,
' proposals, finance, claims, mail or login, and most of them carry a Boolean confirma field.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Only one copy of each field exists for the whole process, however many forms are open at once,
''' so two open windows that use the same structure overwrite each other's values.
''' </summary>
Module VariaveisPublicas

    ''' <summary>
    ''' These three lack the New clause used on the lines below, but as structures they still start
    ''' with every field at its default: 0 for numbers, False for Booleans, Nothing for strings and
    ''' object references, and Date.MinValue for dates.
    ''' </summary>
    Public stLocal As structureLocal
    Public stImporta As structureImportacao

    ''' <summary>
    ''' Structures are value types: a statement such as stFormulario.codigo = 5 changes this module
    ''' field in place, but Dim f = stFormulario, or passing it ByVal, makes a copy, and changes
    ''' made to that copy are not seen through stFormulario.
    ''' </summary>
    Public stFormulario As Structureformulario = New Structureformulario
    Public stBuscaCliente As structureBuscaCliente

    Public stEndereco As Structurecamposendereco = New Structurecamposendereco
    Public stFone As Structurecamposfone = New Structurecamposfone
    Public stInternet As Structurecamposinternet = New Structurecamposinternet
    Public stCliente As Structurecliente = New Structurecliente
    Public stClienteSeleciona As StructureclienteSelecionar = New StructureclienteSelecionar
    Public stExtras As Structurecamposextras = New Structurecamposextras
    Public stDigital As Structuredigital = New Structuredigital

    Public stLayout As StructureLayout = New StructureLayout
    Public stVar As StructureVar = New StructureVar
    Public stRamo As StructureRamo = New StructureRamo
    Public stProposta As StructureProposta = New StructureProposta
    Public stItem As StructureItem = New StructureItem
    Public stPerfil As StructurePerfil = New StructurePerfil
    Public stDuplica As StructureDuplica = New StructureDuplica
    Public stUsuario As StructureUsuario = New StructureUsuario
    Public stFIPE As StructureFIPE = New StructureFIPE
    Public stExtrasCadastro As Structurecamposextrascadastro = New Structurecamposextrascadastro
    Public stPessoas As StructurePessoas = New StructurePessoas
    Public stChamado As StructureChamado = New StructureChamado
    Public stContaCliente As StructureContaCliente = New StructureContaCliente
    Public stCartaoCliente As StructureCartaoCliente = New StructureCartaoCliente
    Public stFinanceiro As StructureFinanceiro = New StructureFinanceiro
    Public stConfiguraComissao As StructureConfiguraComissao = New StructureConfiguraComissao
    Public stPasta As StructurePasta = New StructurePasta
    Public stSinistro As StructureSinistro = New StructureSinistro
    Public stSinistroImpressao As StructureSinistroImpressao = New StructureSinistroImpressao
    Public stRelacionamentoEscolher As StructureRelacionamentoEscolher = New StructureRelacionamentoEscolher
    Public stAgenda As StructureAgenda = New StructureAgenda
    Public stPegaData As StructurePegaData = New StructurePegaData
    Public stPagarNota As StructurePagarNota = New StructurePagarNota
    Public stFornecedor As StructureFornecedor = New StructureFornecedor
    Public stVisible As StructureVisible = New StructureVisible
    Public stMail As StructureMail = New StructureMail
    Public stEnvelope As StructureEnvelope = New StructureEnvelope
    Public stPropostasGeral As StructurePropostasGeral = New StructurePropostasGeral
    Public stUsoGeral As StructureUsoGeral = New StructureUsoGeral
    Public stAdmAutorun As StructureAdmAutorun = New StructureAdmAutorun
    Public stNFE As StructureNFE = New StructureNFE
    Public stFichaSeguro As StructureFichaSeguro = New StructureFichaSeguro
    Public stProspect As StructureProspect = New StructureProspect
    Public stBaixaComissao As StructureBaixaComissao = New StructureBaixaComissao
    Public stProducaoDetalhada As StructureProcucaoDetalhada = New StructureProcucaoDetalhada
    Public stConfirma As StructureConfirmaOpcoes = New StructureConfirmaOpcoes
    Public stRegiao As StructureRegiao = New StructureRegiao
    Public stWA As StructureWA = New StructureWA
    Public stFuncionario As StructureFuncionario = New StructureFuncionario
    Public stLogin As StructureLogin = New StructureLogin

    ''' <summary>
    ''' Created once, the first time the module is used, and shared by every piece of code that
    ''' reads this field.
    ''' </summary>
    Public dsImportaMemoria As New dsImporta

    ''' <summary>
    ''' An Integer that starts at 100, kept apart from the String fields wc_versao and wc_release
    ''' below, which start as Nothing.
    ''' </summary>
    Public wn_versao As Integer = 100
    Public wn_tipoetiqueta As Integer = 0
    ''' <summary>
    ''' Starts as an empty string, unlike the other String fields here, which start as Nothing;
    ''' calling a member such as Length or Trim on one of those throws NullReferenceException until
    ''' it is assigned, although the Visual Basic = operator treats Nothing and "" as equal.
    ''' </summary>
    Public wc_caminhosdbf As String = ""

    ''' <summary>
    ''' Created without a connection string, so ConnectionString has to be set before Open or Open
    ''' throws InvalidOperationException; every user of the module shares this one object, and
    ''' calling Open while it is already open also throws, so callers need to check State first.
    ''' </summary>
    Public cn As New SqlConnection
    Public wc_tipoacesso As String
    Public wc_cnWebAutorun As String
    Public wc_cnDireta As String
    Public wc_cnWeb As String
    Public wc_cnWebDNE As String

    Public wn_registrocliente As Integer

    Public wc_wregcliente As String

    Public wc_nomebanco As String

    Public wc_versao As String
    Public wc_release As String
    Public wc_caminhonomewebservice As String

    ''' <summary>
    ''' The two-argument If returns the AppSettings value whenever the key exists and falls back to
    ''' the literal only when AppSettings yields Nothing, that is when the key is absent; a key
    ''' present with an empty value gives an empty string, not the fallback. The value is read once,
    ''' when the module is initialized.
    ''' </summary>
    Public wc_ip_validacao_autorun As String = If(System.Configuration.ConfigurationManager.AppSettings("ip_validacao_autorun"), "203.0.113.10")

    'mensagem de confirmação
    Public wc_mensagem_titulo As String
    Public wc_mensagem_corpo As String
    Public wl_mensagem_confirma As Boolean
    Public wc_mensagem_cor As String
    'determinar se confirmou
    Public wl_confirma As Boolean

    'tipo de operação
    Public wc_operacao As String

    'entrada e saída de dados
    Public wn_codigoaux As Integer
    Public wc_descricaoaux As String

    Public wn_reg_move As Integer
    Public wn_widthform As Integer
    Public wn_heightform As Integer
    Public wl_try As Boolean
    Public wc_auxtitulogrid As String
    Public wc_auxrodapegrid As String
    Public wc_nomeform As String
    Public wc_nomeformcontabancaria As String
    ''' <summary>
    ''' Defaults to Date.MinValue until assigned, so in a comparison it counts as earlier than any
    ''' real date.
    ''' </summary>
    Public wd_dataultimobackup As Date

    ''' <summary>
    ''' All three names share the As DataRow clause, so each is a DataRow reference that starts as
    ''' Nothing, and reading a column through one before it is assigned throws
    ''' NullReferenceException; once assigned it refers to a row of its DataTable rather than
    ''' holding a copy of the values.
    ''' </summary>
    Public stEnderecoLinha, stFoneLinha, stInternetLinha As DataRow

    ''' <summary>
    ''' A Byte holds 0 to 255; with Visual Basic's default overflow checking, assigning 256 or a
    ''' negative number raises OverflowException.
    ''' </summary>
    Public wn_primeiraetiqueta As Byte
    Public wl_landscape As Boolean
    Public wl_alterounomeDBLOCAL As Boolean
    Public wc_admkeycliente As String
    ''' <summary>
    ''' Both stay Nothing until assigned elsewhere, and no code here links them to
    ''' Structuredigital.autenticacaoefetuada, which is a separate flag.
    ''' </summary>
    Public Credenciais As Google.Apis.Auth.OAuth2.UserCredential
    Public Servico As Google.Apis.Drive.v3.DriveService

    ''' <summary>
    ''' Members declared with Dim inside a Structure are Public, so every field here and in the
    ''' structures below can be read and written by any code.
    ''' </summary>
    Public Structure structureImportacao
        Dim local As String
        Dim ramo As String
        Dim susepseguradora As String
        Dim versao As String
        Dim codseg As Integer
        Dim codsegdestino As Integer
        Dim seguradora As String
        Dim nomecliente As String
        Dim pessoa As String
        Dim descricaoseguro As String
        Dim texto As String
        Dim confirma As Boolean
        Dim caminhoproposta As String
        Dim tipoproposta As String
        Dim arquivo As String
        Dim vertexto As String
        Dim cpfcnpj As String
        Dim tokiocaminhao As String
    End Structure

    ''' <summary>
    ''' Every field is a String and starts as Nothing, unlike the Boolean flags in other structures,
    ''' which start as False.
    ''' </summary>
    Structure structureLocal
        Dim usuario As String
        Dim combocliente As String
        Dim backup As String
        Dim perguntafechar As String
        Dim verificarSQL As String
        Dim skin As String

    End Structure

    ''' <summary>
    ''' Has no confirma field; confirmaexterno and janelassimultaneas are its only Booleans, and
    ''' both start False.
    ''' </summary>
    Structure Structureformulario
        Dim tabela_sql As String
        Dim campocodigo As String
        Dim campodescricao As String
        Dim campoorder1 As String
        Dim campoorder2 As String
        Dim codigo As Integer
        Dim descricao As String
        Dim titulo As String
        Dim tamanho As Integer
        Dim confirmaexterno As Boolean
        Dim janelassimultaneas As Boolean
    End Structure

    ''' <summary>
    ''' Here confirma is an Integer rather than a Boolean as in most structures, so it starts at 0
    ''' and can hold more than two states.
    ''' </summary>
    Structure structureBuscaCliente
        Dim confirma As Integer
        Dim tipo As Integer
        Dim descricao As String
        Dim codigo As Integer
        Dim data As Date
    End Structure

    Structure Structurecamposendereco
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean
        Dim centralimpressao As Boolean
        Dim estado As String
    End Structure

    ''' <summary>
    ''' codcli is an Integer while codigocliente is a String; they are separate fields, and nothing
    ''' here keeps them in step.
    ''' </summary>
    Structure Structurecliente
        Dim codcli As Integer
        Dim nome As String
        Dim codclirelaciona As Integer
        Dim codtipo As Integer
        Dim operacao As String
        Dim confirma As Boolean
        Dim botaosalvar As Boolean
        Dim sairdireto As Boolean
        Dim codstatus As Integer
        Dim codigocliente As String
        Dim sugerircodigoefetivo As Boolean
        Dim alteraprodutor As Boolean
        Dim fonesms As String
        Dim produtorvisualizalista As Boolean
    End Structure

    ''' <summary>
    ''' nascimento and rgdata default to Date.MinValue, so a client whose dates were never filled in
    ''' shows 1/1/0001 rather than an empty value.
    ''' </summary>
    Structure StructureclienteSelecionar
        Dim codcli As Integer
        Dim codtipo As Integer
        Dim nome As String
        Dim codpessoa As Integer
        Dim cpfcnpj As String
        Dim nascimento As Date
        Dim codsexo As Integer
        Dim codecivil As Integer
        Dim rgnumero As String
        Dim rgorgao As String
        Dim rgdata As Date
        Dim buscatodos As Boolean
        Dim novocadastro As Boolean
        Dim codclirelaciona As Integer
        Dim confirma As Boolean
    End Structure
    ''' <summary>
    ''' Each campowhere name is paired with an Integer valorwhere value, and the c and v groups name
    ''' their own tables through tabelac and tabelav; because the values are Integers, an unset one
    ''' reads as 0, not as missing.
    ''' </summary>
    Structure Structurecamposextras
        Dim tabelac As String
        Dim campowherec1 As String
        Dim valorwherec1 As Integer
        Dim campowherec2 As String
        Dim valorwherec2 As Integer
        Dim orderc As String
        Dim conector As String
        Dim tabelav As String
        Dim campowherev As String
        Dim valorwherev As Integer
        Dim tituloform As String
        Dim tituloframe As String
        Dim mostrar_salvar As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' codigocliente is an Integer here but a String in Structurecliente, so moving the value
    ''' between the two needs a conversion; local is a Boolean, separate from the folder path held
    ''' in pastadigitallocal.
    ''' </summary>
    Structure Structuredigital
        Dim label1 As String
        Dim label2 As String
        Dim origem As Integer
        Dim codorigem As Integer
        Dim coddoc As Integer
        Dim obs As String
        Dim confirma As Boolean
        Dim pastadigitalservidor As String
        Dim pastadigitallocal As String
        Dim pastapadrao As String
        Dim pastadigital As String
        Dim local As Boolean
        Dim operacao As String
        Dim preview As Boolean
        Dim somentevisualizar As Boolean
        Dim codigocliente As Integer
        Dim arquivosonline As Boolean
        Dim pasta_google As String
        Dim autenticacaoefetuada As Boolean
    End Structure

    ''' <summary>
    ''' grid is a reference to a GridView, so copying this structure copies only the reference, and
    ''' both copies then point at the same grid.
    ''' </summary>
    Structure StructureLayout
        Dim grid As GridView
        Dim nome As String
        Dim nomeform As String
        Dim nomegrid As String
        Dim xml As String
        Dim indicexml As Integer
        Dim xmloriginal1 As String
        Dim xmloriginal2 As String
        Dim confirma As Boolean
    End Structure

    Structure StructureVar
        Dim codigo As Integer
        Dim tipo As Integer
        Dim descricao As String
        Dim descraux As String
        Dim botao_salvar As Boolean
        Dim confirma As Boolean
    End Structure

    Structure StructureRamo
        Dim codigo As Integer
        Dim tipo As Integer
        Dim descricao As String
        Dim ramocompativel As Integer
        Dim configuraimportacao As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' tipoproposta is an Integer here but a String in structureImportacao and StructureDuplica, so
    ''' passing it between those structures needs a conversion.
    ''' </summary>
    Structure StructureProposta
        Dim chave As Integer
        Dim chavepasta As Integer
        Dim codcli As Integer

        Dim nomecliente As String
        Dim cod_ramo As Integer
        Dim cod_seguradora As Integer
        Dim cod_produto As Integer
        Dim cod_produtor As Integer
        Dim descricao As String
        Dim operacao As String
        Dim operacaodetalhe As String
        Dim excluiraosair As Boolean
        Dim ativarchave As Integer
        Dim bloqueio As Boolean
        Dim tipoproposta As Integer
        Dim nomeform As String
        Dim avisovigencia As Boolean
        Dim exibirfinalvigencia As Boolean
        Dim avisovigencia10dias As Boolean
        Dim vigenciaadm As Boolean
        Dim confirma As Boolean
    End Structure

    Structure StructurePropostasGeral
        Dim codigo As Integer
        Dim codcli As Integer
    End Structure

    ''' <summary>
    ''' ultimochaveitem and ultimoitem start at 0 like the other Integer fields; for example,
    ''' ultimoitem + 1 gives 1 when the field was never set.
    ''' </summary>
    Structure StructureItem
        Dim chave As Integer
        Dim chaveitem As Integer
        Dim ultimochaveitem As Integer
        Dim ultimoitem As Integer
        Dim operacao As String
        Dim nitem As Integer
        Dim descricaoseguro As String
        Dim ativo As Boolean
        Dim confirma As Boolean
    End Structure

    Structure StructurePerfil
        Dim chave_pergunta As Integer
        Dim pergunta As String
        Dim resposta As String
        Dim tipo As Integer
        Dim qcabec As Integer
        Dim nomeform As String
        Dim confirma As Boolean
    End Structure

    Structure StructureDuplica
        Dim tipoproposta As String
        Dim chaveproposta As Integer
        Dim chavepropostagerada As Integer
        Dim tiporamo As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' adm is a String while confirmasenhaADM is a Boolean, so the two are tested differently; the
    ''' numeric user identity is codigo, alongside the text in descricao.
    ''' </summary>
    Structure StructureUsuario
        Dim codigo As Integer
        Dim cod_tipo As Integer
        Dim descricao As String
        Dim descr_tipo As String
        Dim adm As String
        Dim cod_produtor As Integer
        Dim senha As String
        Dim senhaweb As String
        Dim maquina As String
        Dim serie As String
        Dim confirma As Boolean 'Se confirmou acesso
        Dim cod_loja As Integer
        Dim tipoconexao As Integer
        Dim localconexao As String
        Dim confirmasenhaADM As Boolean 'Senha de ADM para acessar as restrições de regime
        Dim vercomissao As Boolean
        Dim verrateio As Boolean
        Dim confirmaduplica As Boolean
        Dim datachamado As Integer
        Dim pastadigital As Boolean
    End Structure

    Structure StructureFIPE
        Dim tipo As Integer 'escolher o tipo
        Dim descricao As String ' setar marca e modelo
        Dim codigofipe As Integer ' setar ano
        Dim codigofipestring As String 'guarda o codigo fipe completo
        Dim confirma As Boolean
    End Structure

    Structure Structurecamposextrascadastro
        Dim tipo As String
        Dim nometabela As String
        Dim codigo As Integer
        Dim descricao As String
        Dim codtipo As Integer
        Dim codramo As Integer
        Dim descrramo As String
        Dim confirma As Boolean
    End Structure

    Structure StructurePessoas
        Dim tipo As String
        Dim operacao As String
        Dim confirma As Boolean
    End Structure

    Structure StructureChamado
        Dim codigo As Integer
        Dim nomeform As String

        Dim descricao As String
        Dim descricao_tipo As String
        Dim cod_tipo As Integer
        Dim cod_subtipo As Integer
        Dim cod_cliente As Integer
        Dim sovisualizar As Boolean
        Dim cod_cliente_movimento As Integer
        Dim cod_fornecedor_movimento As Integer
        Dim cod_fornecedor As Integer
        Dim tipoletra As Integer
        Dim confirma As Boolean
        Dim atualizarcabec As Boolean
        Dim avisochamadoinicial As Boolean
    End Structure

    Structure StructureContaCliente
        Dim codbanco As Integer
        Dim agencia As String
        Dim conta As String
        Dim codpessoa As Integer
        Dim cpfcnpj As String
        Dim confirma As Boolean
    End Structure

    Structure StructureCartaoCliente
        Dim codbandeira As Integer
        Dim ncartao As String
        Dim validade As String
        Dim obs As String
        Dim nomeimpresso As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' The four restituir amounts are Single, which keeps about seven significant digits: 123456.78
    ''' is stored as 123456.78125, so larger values lose accuracy in the cents.
    ''' </summary>
    Structure StructureFinanceiro
        Dim codigocabec As Integer
        Dim codigoparcela As Integer
        Dim restituicao As Boolean
        Dim nomeform As String
        Dim confirma As Boolean
        Dim confirmaoutras As Boolean
        Dim comissaobaserestituir As Single
        Dim comissaotrabrestituir As Single
        Dim descontorestituir As Single
        Dim impostorestituir As Single
        Dim datapadraobaixacomissao As Integer
        Dim reciboparcela As Boolean
        Dim numerotitulo As String
    End Structure

    Structure StructureConfiguraComissao
        Dim codigo As Integer
        Dim tipo As Integer
        Dim seguradora As Integer
        Dim ramo As Integer
        Dim produto As Integer
        Dim configurado As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' dtiniciovig and dtfinalvig both default to Date.MinValue, so if neither is set, dtfinalvig -
    ''' dtiniciovig is a zero TimeSpan rather than an error.
    ''' </summary>
    Structure StructurePasta
        Dim codigoproposta As Integer
        Dim codigoitem As Integer
        Dim codigoramo As Integer
        Dim codtiporamo As Integer
        Dim dtiniciovig As Date
        Dim dtfinalvig As Date
        Dim napolice As String
        Dim ramo As String
        Dim segurdora As String
        Dim produtor As String
        Dim layout As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Same fields as Structurecamposinternet; Structurecamposendereco has these three plus
    ''' centralimpressao and estado.
    ''' </summary>
    Structure Structurecamposfone
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean
    End Structure

    Structure Structurecamposinternet
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean
    End Structure

    Structure StructureSinistro
        Dim codigo As Integer
        Dim codigotiporamo As Integer
        Dim codigocobertura As Integer
        Dim operacaoterceiro As String
        Dim codigoitem As Integer
        Dim chaveproposta As Integer
        Dim nomeform As String
        Dim nomecliente As String
        Dim tipohistorico As String
        Dim ultimostatusconsulta As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Apart from tiporamo, datasinistro and confirma, every field is a String, so the values held
    ''' here are text rather than codes.
    ''' </summary>
    Structure StructureSinistroImpressao
        Dim nome As String
        Dim coberturas As String
        Dim terceiros As String
        Dim historicosegurado As String
        Dim historicoterceiro As String
        Dim classebonus As String
        Dim tiporamo As Integer
        Dim datasinistro As Date
        Dim numroaviso As String
        Dim numerovistoria As String
        Dim naturezasinistro As String
        Dim statusprocesso As String
        Dim confirma As Boolean
    End Structure

    Structure StructureRelacionamentoEscolher
        Dim codigo As Integer
        Dim descricao As String
        Dim operacao As String
        Dim confirma As Boolean
    End Structure

    Structure StructureAgenda
        Dim codigousuario As Integer
        Dim nomeusuario As String
        Dim uniqueID As Integer
        Dim visual As Integer
        Dim confirma As Boolean
        Dim opcaoselecionada As Integer
    End Structure

    ''' <summary>
    ''' recibovalores, exibirparcela and exibirdatamovimento are Integers while exibircontacorrente
    ''' is a Boolean, so the first three can hold more than two states; valor is a Single with the
    ''' same precision limit as the amounts in StructureFinanceiro.
    ''' </summary>
    Structure StructurePegaData
        Dim inicio As Date
        Dim final As Date
        Dim valor As Single
        Dim tipo As Integer
        Dim titulo As String
        Dim usaperiodo As Boolean
        Dim txtprevisto As String
        Dim txtrecebido As String
        Dim chkprevisto As Boolean
        Dim chkrecebido As Boolean
        Dim tiporecebido As String
        Dim recibovalores As Integer
        Dim exibirparcela As Integer
        Dim exibirdatamovimento As Integer
        Dim exibircontacorrente As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' codnota is a String while codtitulo and codigofornecedor are Integers; dtemissao defaults to
    ''' Date.MinValue until set.
    ''' </summary>
    Structure StructurePagarNota
        Dim codnota As String
        Dim codtitulo As Integer
        Dim codigofornecedor As Integer
        Dim opcao_lancamento As Integer
        Dim dtemissao As Date
        Dim fornecedor As String
        Dim grupo As String
        Dim subgrupo As String
        Dim valor As Single
        Dim exibirsalvar As Boolean
        Dim nomeform As String
        Dim confirma As Boolean

    End Structure

    ''' <summary>
    ''' Every Boolean here starts False, so each display or selection option stays off until a
    ''' caller sets it before the values are read.
    ''' </summary>
    Structure StructureFornecedor
        Dim codigo As Integer
        Dim fantasia As String
        Dim operacao As String
        Dim mostrartodos As Boolean
        Dim mostrarelecionar As Boolean
        Dim somenteselecionar As Boolean
        Dim mostrarbotaosalvar As Boolean
        Dim permitirindefinido As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Has no confirma field; besides the five Booleans, it carries a person code and separate cpf
    ''' and cnpj strings.
    ''' </summary>
    Structure StructureVisible
        Dim Incluir_FinanceiroSeguro As Boolean
        Dim Alterar_FinanceiroSeguro As Boolean
        Dim Excluir_FinanceiroSeguro As Boolean
        Dim SemMovimento_FinanceiroSeguro As Boolean
        Dim Recibo_FinanceiroSeguro As Boolean
        Dim codpessoa As Integer
        Dim cpf As String
        Dim cnpj As String
    End Structure

    ''' <summary>
    ''' Each of the exibir flags starts False and datacarta starts at Date.MinValue; contafalha is
    ''' an Integer counter that starts at 0.
    ''' </summary>
    Structure StructureMail
        Dim tipomarca As Integer
        Dim contafalha As Integer
        Dim textoquantidade As String
        Dim operacao As String
        Dim cod_tipo As Integer
        Dim cod_texto As Integer
        Dim textotitulo As String
        Dim texto As String
        Dim alinhamento As String
        Dim cod_localseleciona As Integer
        Dim tiporemetente As Integer
        Dim cod_cliente As Integer
        Dim listaemail As String
        Dim exibirassinatura As Boolean
        Dim exibircabecalho As Boolean
        Dim exibirbanner As Boolean
        Dim arquivobanner As String
        Dim posicaobanner As String
        Dim exibircarta As Boolean
        Dim exibirimagemassinatura As Boolean
        Dim datacarta As Date
        Dim confirma As Boolean
        Dim linktexto As String
        Dim link As String
    End Structure

    Structure StructureEnvelope
        Dim t1 As String
        Dim t2 As String
        Dim t3 As String
        Dim t4 As String
        Dim t5 As String
        Dim confirma As Boolean
        Dim exibirpainelexclui As Boolean
    End Structure

    Structure StructureUsoGeral
        Dim codigo As Integer
        Dim descricao As String
        Dim confirma As Boolean
        Dim tf As Boolean
        Dim numero As Integer
    End Structure

    Structure StructureAdmAutorun
        Dim retorno As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' ultimo_recibo starts at 0 until it is assigned, and serie is kept as text, not as a number.
    ''' </summary>
    Structure StructureNFE
        Dim cod_prestador As Integer
        Dim nome_prestador As String
        Dim ultimo_recibo As Integer
        Dim serie As String
        Dim operacao As String
        Dim confirma As Boolean
    End Structure

    Structure StructureFichaSeguro
        Dim tipo As String
        Dim quantidade As Integer
        Dim confirma As Boolean
    End Structure

    Structure StructureProspect
        Dim tipoletra As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Holds two parallel sets of values: faturaseguradora, datafaturaseguradora and confirma, and
    ''' the pegadata_ fields for a settlement date, invoice, invoice date and confirmation; nothing
    ''' here copies one set into the other.
    ''' </summary>
    Structure StructureBaixaComissao
        Dim usarajuste As Boolean
        Dim codigo_cabec As Integer
        Dim impostoretido As Boolean
        Dim faturaseguradora As String
        Dim datafaturaseguradora As Date
        Dim confirma As Boolean
        Dim pegadata_databaixa As Date
        Dim pegadata_fatura As String
        Dim pegadata_datafatura As Date
        Dim pegadata_confirma As Boolean
        Dim motivocancelamento As String
        Dim confirmacancelamento As Boolean
    End Structure

    ''' <summary>
    ''' Each setting has a padrao_ counterpart held separately; nothing here copies the padrao_
    ''' values into datapessoas or primeiraparcela.
    ''' </summary>
    Structure StructureProcucaoDetalhada
        Dim configurado As Boolean
        Dim datapessoas As Boolean
        Dim primeiraparcela As Boolean
        Dim padrao_datapessoas As Boolean
        Dim padrao_primeiraparcela As Boolean
        Dim confirma As Boolean

    End Structure

    ''' <summary>
    ''' retorno starts at 0, so a reader cannot tell an unset result from a stored 0 unless the code
    ''' that writes it avoids using 0.
    ''' </summary>
    Structure StructureConfirmaOpcoes
        Dim corpo As String
        Dim titulo As String
        Dim botao1 As String
        Dim botao2 As String
        Dim botao3 As String
        Dim retorno As Integer
    End Structure

    ''' <summary>
    ''' Every literal_ field starts as Nothing until it is assigned, and codigo starts at 0.
    ''' </summary>
    Structure StructureRegiao
        Dim codigo As Integer
        Dim literal_cpf As String
        Dim literal_cnpj As String
        Dim literal_moeda As String
        Dim literal_iof As String
    End Structure

    Structure StructureWA
        Dim fone As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' verbotoes and so_selecionar both start False until a caller sets them.
    ''' </summary>
    Structure StructureFuncionario
        Dim codigo As Integer
        Dim nome As String
        Dim operacao As String
        Dim verbotoes As Boolean
        Dim so_selecionar As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' usuario here is a String, while StructureUsuario identifies a user by its Integer codigo;
    ''' this structure's confirma is separate from StructureUsuario.confirma.
    ''' </summary>
    Structure StructureLogin
        Dim usuario As String
        Dim senha As String
        Dim confirma As Boolean
    End Structure


End Module
