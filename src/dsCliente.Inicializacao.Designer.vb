Option Strict Off
Option Explicit On

Partial Public Class dsCliente
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableclientes = CType(MyBase.Tables("clientes"),clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes) Is Nothing) Then
                Me.tableclientes.InitVars
            End If
        End If
        Me.tablea_tipodoc = CType(MyBase.Tables("a_tipodoc"),a_tipodocDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_tipodoc) Is Nothing) Then
                Me.tablea_tipodoc.InitVars
            End If
        End If
        Me.tablea_pessoa = CType(MyBase.Tables("a_pessoa"),a_pessoaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_pessoa) Is Nothing) Then
                Me.tablea_pessoa.InitVars
            End If
        End If
        Me.tablea_statuscliente = CType(MyBase.Tables("a_statuscliente"),a_statusclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_statuscliente) Is Nothing) Then
                Me.tablea_statuscliente.InitVars
            End If
        End If
        Me.tablea_tipocliente = CType(MyBase.Tables("a_tipocliente"),a_tipoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_tipocliente) Is Nothing) Then
                Me.tablea_tipocliente.InitVars
            End If
        End If
        Me.tablea_profissao = CType(MyBase.Tables("a_profissao"),a_profissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_profissao) Is Nothing) Then
                Me.tablea_profissao.InitVars
            End If
        End If
        Me.tablea_ecivil = CType(MyBase.Tables("a_ecivil"),a_ecivilDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_ecivil) Is Nothing) Then
                Me.tablea_ecivil.InitVars
            End If
        End If
        Me.tablea_renda = CType(MyBase.Tables("a_renda"),a_rendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_renda) Is Nothing) Then
                Me.tablea_renda.InitVars
            End If
        End If
        Me.tablea_sexo = CType(MyBase.Tables("a_sexo"),a_sexoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_sexo) Is Nothing) Then
                Me.tablea_sexo.InitVars
            End If
        End If
        Me.tablea_atividade = CType(MyBase.Tables("a_atividade"),a_atividadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_atividade) Is Nothing) Then
                Me.tablea_atividade.InitVars
            End If
        End If
        Me.tableclientes_enderecos = CType(MyBase.Tables("clientes_enderecos"),clientes_enderecosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_enderecos) Is Nothing) Then
                Me.tableclientes_enderecos.InitVars
            End If
        End If
        Me.tableclientes_fones = CType(MyBase.Tables("clientes_fones"),clientes_fonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_fones) Is Nothing) Then
                Me.tableclientes_fones.InitVars
            End If
        End If
        Me.tableclientes_internet = CType(MyBase.Tables("clientes_internet"),clientes_internetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_internet) Is Nothing) Then
                Me.tableclientes_internet.InitVars
            End If
        End If
        Me.tableclientes_contas = CType(MyBase.Tables("clientes_contas"),clientes_contasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_contas) Is Nothing) Then
                Me.tableclientes_contas.InitVars
            End If
        End If
        Me.tableclientes_cartoes = CType(MyBase.Tables("clientes_cartoes"),clientes_cartoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_cartoes) Is Nothing) Then
                Me.tableclientes_cartoes.InitVars
            End If
        End If
        Me.tablea_tiporelacao = CType(MyBase.Tables("a_tiporelacao"),a_tiporelacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablea_tiporelacao) Is Nothing) Then
                Me.tablea_tiporelacao.InitVars
            End If
        End If
        Me.tablerelacionamentos = CType(MyBase.Tables("relacionamentos"),relacionamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacionamentos) Is Nothing) Then
                Me.tablerelacionamentos.InitVars
            End If
        End If
        Me.tableclientes_resumo = CType(MyBase.Tables("clientes_resumo"),clientes_resumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_resumo) Is Nothing) Then
                Me.tableclientes_resumo.InitVars
            End If
        End If
        Me.tablevinculos_cliente = CType(MyBase.Tables("vinculos_cliente"),vinculos_clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevinculos_cliente) Is Nothing) Then
                Me.tablevinculos_cliente.InitVars
            End If
        End If
        Me.tableclientes_intermedio = CType(MyBase.Tables("clientes_intermedio"),clientes_intermedioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_intermedio) Is Nothing) Then
                Me.tableclientes_intermedio.InitVars
            End If
        End If
        Me.tableopcoes_busca = CType(MyBase.Tables("opcoes_busca"),opcoes_buscaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopcoes_busca) Is Nothing) Then
                Me.tableopcoes_busca.InitVars
            End If
        End If
        Me.relationNVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF = Me.Relations("NVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF")
        Me.relationNVRI_CLIENTESFONE_CLIENTE_RE_NVRF = Me.Relations("NVRI_CLIENTESFONE_CLIENTE_RE_NVRF")
        Me.relationNVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF = Me.Relations("NVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF")
        Me.relationNVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF = Me.Relations("NVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF")
        Me.relationNVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF = Me.Relations("NVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF")
        Me.relationNVRI_CLIENTE_ATIVIDADE_RE_NVRF = Me.Relations("NVRI_CLIENTE_ATIVIDADE_RE_NVRF")
        Me.relationNVRI_CLIENTE_ECIVIL_RE_NVRF = Me.Relations("NVRI_CLIENTE_ECIVIL_RE_NVRF")
        Me.relationNVRI_CLIENTE_PESSOA_RE_NVRF = Me.Relations("NVRI_CLIENTE_PESSOA_RE_NVRF")
        Me.relationNVRI_CLIENTE_PROFISSAO_RE_NVRF = Me.Relations("NVRI_CLIENTE_PROFISSAO_RE_NVRF")
        Me.relationNVRI_CLIENTE_RENDA_RE_NVRF = Me.Relations("NVRI_CLIENTE_RENDA_RE_NVRF")
        Me.relationNVRI_CLIENTE_SEXO_RE_NVRF = Me.Relations("NVRI_CLIENTE_SEXO_RE_NVRF")
        Me.relationNVRI_CLIENTE_STATUS_RE_NVRF = Me.Relations("NVRI_CLIENTE_STATUS_RE_NVRF")
        Me.relationNVRI_CLIENTE_TIPO_RE_NVRF = Me.Relations("NVRI_CLIENTE_TIPO_RE_NVRF")
        Me.relationNVRI_CLIENTE_TIPODOC_RE_NVRF = Me.Relations("NVRI_CLIENTE_TIPODOC_RE_NVRF")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCliente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCliente.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableclientes = New clientesDataTable()
        MyBase.Tables.Add(Me.tableclientes)
        Me.tablea_tipodoc = New a_tipodocDataTable()
        MyBase.Tables.Add(Me.tablea_tipodoc)
        Me.tablea_pessoa = New a_pessoaDataTable()
        MyBase.Tables.Add(Me.tablea_pessoa)
        Me.tablea_statuscliente = New a_statusclienteDataTable()
        MyBase.Tables.Add(Me.tablea_statuscliente)
        Me.tablea_tipocliente = New a_tipoclienteDataTable()
        MyBase.Tables.Add(Me.tablea_tipocliente)
        Me.tablea_profissao = New a_profissaoDataTable()
        MyBase.Tables.Add(Me.tablea_profissao)
        Me.tablea_ecivil = New a_ecivilDataTable()
        MyBase.Tables.Add(Me.tablea_ecivil)
        Me.tablea_renda = New a_rendaDataTable()
        MyBase.Tables.Add(Me.tablea_renda)
        Me.tablea_sexo = New a_sexoDataTable()
        MyBase.Tables.Add(Me.tablea_sexo)
        Me.tablea_atividade = New a_atividadeDataTable()
        MyBase.Tables.Add(Me.tablea_atividade)
        Me.tableclientes_enderecos = New clientes_enderecosDataTable()
        MyBase.Tables.Add(Me.tableclientes_enderecos)
        Me.tableclientes_fones = New clientes_fonesDataTable()
        MyBase.Tables.Add(Me.tableclientes_fones)
        Me.tableclientes_internet = New clientes_internetDataTable()
        MyBase.Tables.Add(Me.tableclientes_internet)
        Me.tableclientes_contas = New clientes_contasDataTable()
        MyBase.Tables.Add(Me.tableclientes_contas)
        Me.tableclientes_cartoes = New clientes_cartoesDataTable()
        MyBase.Tables.Add(Me.tableclientes_cartoes)
        Me.tablea_tiporelacao = New a_tiporelacaoDataTable()
        MyBase.Tables.Add(Me.tablea_tiporelacao)
        Me.tablerelacionamentos = New relacionamentosDataTable()
        MyBase.Tables.Add(Me.tablerelacionamentos)
        Me.tableclientes_resumo = New clientes_resumoDataTable()
        MyBase.Tables.Add(Me.tableclientes_resumo)
        Me.tablevinculos_cliente = New vinculos_clienteDataTable()
        MyBase.Tables.Add(Me.tablevinculos_cliente)
        Me.tableclientes_intermedio = New clientes_intermedioDataTable()
        MyBase.Tables.Add(Me.tableclientes_intermedio)
        Me.tableopcoes_busca = New opcoes_buscaDataTable()
        MyBase.Tables.Add(Me.tableopcoes_busca)
        Me.relationNVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tableclientes_enderecos.codcliColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTESENDERECO_CLIENTE_RE_NVRF)
        Me.relationNVRI_CLIENTESFONE_CLIENTE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTESFONE_CLIENTE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tableclientes_fones.codcliColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTESFONE_CLIENTE_RE_NVRF)
        Me.relationNVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tableclientes_internet.codcliColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTESINTERNET_CLIENTE_RE_NVRF)
        Me.relationNVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tableclientes_contas.codcliColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTESCONTAS_CLIENTE_RE_NVRF)
        Me.relationNVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tableclientes_cartoes.codcliColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTESCARTOES_CLIENTE_RE_NVRF)
        Me.relationNVRI_CLIENTE_ATIVIDADE_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_ATIVIDADE_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_atividade.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codatividadeColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_ATIVIDADE_RE_NVRF)
        Me.relationNVRI_CLIENTE_ECIVIL_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_ECIVIL_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_ecivil.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codecivilColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_ECIVIL_RE_NVRF)
        Me.relationNVRI_CLIENTE_PESSOA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_PESSOA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_pessoa.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codpessoaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_PESSOA_RE_NVRF)
        Me.relationNVRI_CLIENTE_PROFISSAO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_PROFISSAO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_profissao.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codprofissaoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_PROFISSAO_RE_NVRF)
        Me.relationNVRI_CLIENTE_RENDA_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_RENDA_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_renda.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codrendaColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_RENDA_RE_NVRF)
        Me.relationNVRI_CLIENTE_SEXO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_SEXO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_sexo.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codsexoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_SEXO_RE_NVRF)
        Me.relationNVRI_CLIENTE_STATUS_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_STATUS_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_statuscliente.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codstatusColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_STATUS_RE_NVRF)
        Me.relationNVRI_CLIENTE_TIPO_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_TIPO_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_tipocliente.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codtipoColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_TIPO_RE_NVRF)
        Me.relationNVRI_CLIENTE_TIPODOC_RE_NVRF = New Global.System.Data.DataRelation("NVRI_CLIENTE_TIPODOC_RE_NVRF", New Global.System.Data.DataColumn() {Me.tablea_tipodoc.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableclientes.codtipodocColumn}, false)
        Me.Relations.Add(Me.relationNVRI_CLIENTE_TIPODOC_RE_NVRF)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_tipodoc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_pessoa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_statuscliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_tipocliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_profissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_ecivil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_renda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_sexo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_atividade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_enderecos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_fones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_internet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_contas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_cartoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializea_tiporelacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerelacionamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_resumo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevinculos_cliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeclientes_intermedio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeopcoes_busca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCliente = New dsCliente()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class clientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientesRow)
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columncodpessoa As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columncodtipodoc As Global.System.Data.DataColumn
        
        Private columnrg_numero As Global.System.Data.DataColumn
        
        Private columnrg_data As Global.System.Data.DataColumn
        
        Private columnrg_orgao As Global.System.Data.DataColumn
        
        Private columnnascimento As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columncontato As Global.System.Data.DataColumn
        
        Private columncodsexo As Global.System.Data.DataColumn
        
        Private columncodecivil As Global.System.Data.DataColumn
        
        Private columncodstatus As Global.System.Data.DataColumn
        
        Private columncodtipo As Global.System.Data.DataColumn
        
        Private columncodprodutor As Global.System.Data.DataColumn
        
        Private columndatacadastro As Global.System.Data.DataColumn
        
        Private columncnh_numero As Global.System.Data.DataColumn
        
        Private columncnh_categoria As Global.System.Data.DataColumn
        
        Private columncnh_validade As Global.System.Data.DataColumn
        
        Private columncnh_primeira As Global.System.Data.DataColumn
        
        Private columncodprofissao As Global.System.Data.DataColumn
        
        Private columncodatividade As Global.System.Data.DataColumn
        
        Private columncodrenda As Global.System.Data.DataColumn
        
        Private columnfantasia As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnfonesms As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columncodigocliente As Global.System.Data.DataColumn
        
        Private columncod_intermedio As Global.System.Data.DataColumn
        
        Private columnapelidocliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "clientes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codpessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codtipodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipodoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_numero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rg_orgaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg_orgao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event clientesRowChanging As clientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event clientesRowChanged As clientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event clientesRowDeleting As clientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event clientesRowDeleted As clientesRowChangeEventHandler
        
    End Class
    
End Class
