Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tableclausulas = CType(MyBase.Tables("clausulas"),clausulasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulas) Is Nothing) Then
                Me.tableclausulas.InitVars
            End If
        End If
        Me.tablecapa = CType(MyBase.Tables("capa"),capaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapa) Is Nothing) Then
                Me.tablecapa.InitVars
            End If
        End If
        Me.tableclientepf = CType(MyBase.Tables("clientepf"),clientepfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientepf) Is Nothing) Then
                Me.tableclientepf.InitVars
            End If
        End If
        Me.tableclientepj = CType(MyBase.Tables("clientepj"),clientepjDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientepj) Is Nothing) Then
                Me.tableclientepj.InitVars
            End If
        End If
        Me.tablecontatos = CType(MyBase.Tables("contatos"),contatosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontatos) Is Nothing) Then
                Me.tablecontatos.InitVars
            End If
        End If
        Me.tableparcelas = CType(MyBase.Tables("parcelas"),parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparcelas) Is Nothing) Then
                Me.tableparcelas.InitVars
            End If
        End If
        Me.tablepremios = CType(MyBase.Tables("premios"),premiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepremios) Is Nothing) Then
                Me.tablepremios.InitVars
            End If
        End If
        Me.tablecomissoes = CType(MyBase.Tables("comissoes"),comissoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes) Is Nothing) Then
                Me.tablecomissoes.InitVars
            End If
        End If
        Me.tableextraproposta = CType(MyBase.Tables("extraproposta"),extrapropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraproposta) Is Nothing) Then
                Me.tableextraproposta.InitVars
            End If
        End If
        Me.tableobsproposta = CType(MyBase.Tables("obsproposta"),obspropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsproposta) Is Nothing) Then
                Me.tableobsproposta.InitVars
            End If
        End If
        Me.tableitens = CType(MyBase.Tables("itens"),itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens) Is Nothing) Then
                Me.tableitens.InitVars
            End If
        End If
        Me.tablecondutores = CType(MyBase.Tables("condutores"),condutoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecondutores) Is Nothing) Then
                Me.tablecondutores.InitVars
            End If
        End If
        Me.tableperfil = CType(MyBase.Tables("perfil"),perfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperfil) Is Nothing) Then
                Me.tableperfil.InitVars
            End If
        End If
        Me.tableacessorios = CType(MyBase.Tables("acessorios"),acessoriosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacessorios) Is Nothing) Then
                Me.tableacessorios.InitVars
            End If
        End If
        Me.tableextraitem = CType(MyBase.Tables("extraitem"),extraitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraitem) Is Nothing) Then
                Me.tableextraitem.InitVars
            End If
        End If
        Me.tableobsitem = CType(MyBase.Tables("obsitem"),obsitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsitem) Is Nothing) Then
                Me.tableobsitem.InitVars
            End If
        End If
        Me.tableassina = CType(MyBase.Tables("assina"),assinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableassina) Is Nothing) Then
                Me.tableassina.InitVars
            End If
        End If
        Me.tablecomissoespessoas = CType(MyBase.Tables("comissoespessoas"),comissoespessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoespessoas) Is Nothing) Then
                Me.tablecomissoespessoas.InitVars
            End If
        End If
        Me.tabledependentes = CType(MyBase.Tables("dependentes"),dependentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledependentes) Is Nothing) Then
                Me.tabledependentes.InitVars
            End If
        End If
        Me.tablealteracoes = CType(MyBase.Tables("alteracoes"),alteracoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealteracoes) Is Nothing) Then
                Me.tablealteracoes.InitVars
            End If
        End If
        Me.tablebeneficiarios = CType(MyBase.Tables("beneficiarios"),beneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebeneficiarios) Is Nothing) Then
                Me.tablebeneficiarios.InitVars
            End If
        End If
        Me.tablelocador = CType(MyBase.Tables("locador"),locadorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocador) Is Nothing) Then
                Me.tablelocador.InitVars
            End If
        End If
        Me.tableimobiliaria = CType(MyBase.Tables("imobiliaria"),imobiliariaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimobiliaria) Is Nothing) Then
                Me.tableimobiliaria.InitVars
            End If
        End If
        Me.tablelocatario = CType(MyBase.Tables("locatario"),locatarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocatario) Is Nothing) Then
                Me.tablelocatario.InitVars
            End If
        End If
        Me.tableacompanhante = CType(MyBase.Tables("acompanhante"),acompanhanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacompanhante) Is Nothing) Then
                Me.tableacompanhante.InitVars
            End If
        End If
        Me.relationitens_coberturas = Me.Relations("itens_coberturas")
        Me.relationitens_clausulas = Me.Relations("itens_clausulas")
        Me.relationitens_condutores = Me.Relations("itens_condutores")
        Me.relationitens_perfil = Me.Relations("itens_perfil")
        Me.relationitens_acessorios = Me.Relations("itens_acessorios")
        Me.relationitens_extraitem = Me.Relations("itens_extraitem")
        Me.relationitens_obsitem = Me.Relations("itens_obsitem")
        Me.relationdependentes_itens = Me.Relations("dependentes_itens")
        Me.relationalteracoes_itens = Me.Relations("alteracoes_itens")
        Me.relationbeneficiarios_itens = Me.Relations("beneficiarios_itens")
        Me.relationitens_locador = Me.Relations("itens_locador")
        Me.relationitens_locatario = Me.Relations("itens_locatario")
        Me.relationitens_imobiliaria = Me.Relations("itens_imobiliaria")
        Me.relationitens_acompanhante = Me.Relations("itens_acompanhante")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSeguro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSeguro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tableclausulas = New clausulasDataTable()
        MyBase.Tables.Add(Me.tableclausulas)
        Me.tablecapa = New capaDataTable()
        MyBase.Tables.Add(Me.tablecapa)
        Me.tableclientepf = New clientepfDataTable()
        MyBase.Tables.Add(Me.tableclientepf)
        Me.tableclientepj = New clientepjDataTable()
        MyBase.Tables.Add(Me.tableclientepj)
        Me.tablecontatos = New contatosDataTable()
        MyBase.Tables.Add(Me.tablecontatos)
        Me.tableparcelas = New parcelasDataTable()
        MyBase.Tables.Add(Me.tableparcelas)
        Me.tablepremios = New premiosDataTable()
        MyBase.Tables.Add(Me.tablepremios)
        Me.tablecomissoes = New comissoesDataTable()
        MyBase.Tables.Add(Me.tablecomissoes)
        Me.tableextraproposta = New extrapropostaDataTable()
        MyBase.Tables.Add(Me.tableextraproposta)
        Me.tableobsproposta = New obspropostaDataTable()
        MyBase.Tables.Add(Me.tableobsproposta)
        Me.tableitens = New itensDataTable()
        MyBase.Tables.Add(Me.tableitens)
        Me.tablecondutores = New condutoresDataTable()
        MyBase.Tables.Add(Me.tablecondutores)
        Me.tableperfil = New perfilDataTable()
        MyBase.Tables.Add(Me.tableperfil)
        Me.tableacessorios = New acessoriosDataTable()
        MyBase.Tables.Add(Me.tableacessorios)
        Me.tableextraitem = New extraitemDataTable()
        MyBase.Tables.Add(Me.tableextraitem)
        Me.tableobsitem = New obsitemDataTable()
        MyBase.Tables.Add(Me.tableobsitem)
        Me.tableassina = New assinaDataTable()
        MyBase.Tables.Add(Me.tableassina)
        Me.tablecomissoespessoas = New comissoespessoasDataTable()
        MyBase.Tables.Add(Me.tablecomissoespessoas)
        Me.tabledependentes = New dependentesDataTable()
        MyBase.Tables.Add(Me.tabledependentes)
        Me.tablealteracoes = New alteracoesDataTable()
        MyBase.Tables.Add(Me.tablealteracoes)
        Me.tablebeneficiarios = New beneficiariosDataTable()
        MyBase.Tables.Add(Me.tablebeneficiarios)
        Me.tablelocador = New locadorDataTable()
        MyBase.Tables.Add(Me.tablelocador)
        Me.tableimobiliaria = New imobiliariaDataTable()
        MyBase.Tables.Add(Me.tableimobiliaria)
        Me.tablelocatario = New locatarioDataTable()
        MyBase.Tables.Add(Me.tablelocatario)
        Me.tableacompanhante = New acompanhanteDataTable()
        MyBase.Tables.Add(Me.tableacompanhante)
        Me.relationitens_coberturas = New Global.System.Data.DataRelation("itens_coberturas", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecoberturas.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_coberturas)
        Me.relationitens_clausulas = New Global.System.Data.DataRelation("itens_clausulas", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableclausulas.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_clausulas)
        Me.relationitens_condutores = New Global.System.Data.DataRelation("itens_condutores", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecondutores.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_condutores)
        Me.relationitens_perfil = New Global.System.Data.DataRelation("itens_perfil", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableperfil.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_perfil)
        Me.relationitens_acessorios = New Global.System.Data.DataRelation("itens_acessorios", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableacessorios.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_acessorios)
        Me.relationitens_extraitem = New Global.System.Data.DataRelation("itens_extraitem", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableextraitem.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_extraitem)
        Me.relationitens_obsitem = New Global.System.Data.DataRelation("itens_obsitem", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableobsitem.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_obsitem)
        Me.relationdependentes_itens = New Global.System.Data.DataRelation("dependentes_itens", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tabledependentes.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationdependentes_itens)
        Me.relationalteracoes_itens = New Global.System.Data.DataRelation("alteracoes_itens", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablealteracoes.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationalteracoes_itens)
        Me.relationbeneficiarios_itens = New Global.System.Data.DataRelation("beneficiarios_itens", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablebeneficiarios.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationbeneficiarios_itens)
        Me.relationitens_locador = New Global.System.Data.DataRelation("itens_locador", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablelocador.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_locador)
        Me.relationitens_locatario = New Global.System.Data.DataRelation("itens_locatario", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablelocatario.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_locatario)
        Me.relationitens_imobiliaria = New Global.System.Data.DataRelation("itens_imobiliaria", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableimobiliaria.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_imobiliaria)
        Me.relationitens_acompanhante = New Global.System.Data.DataRelation("itens_acompanhante", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableacompanhante.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_acompanhante)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeclausulas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecapa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeclientepf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeclientepj() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecontatos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeparcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializepremios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecomissoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeextraproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeobsproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeitens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecondutores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeperfil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeacessorios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeextraitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeobsitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeassina() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializecomissoespessoas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializedependentes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializealteracoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializebeneficiarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializelocador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeimobiliaria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializelocatario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeacompanhante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSeguro = New dsSeguro()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class coberturasDataTable
        Inherits Global.System.Data.TypedTableBase(Of coberturasRow)
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columnvalorsegurado As Global.System.Data.DataColumn
        
        Private columncontribuicao As Global.System.Data.DataColumn
        
        Private columnfranquia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "coberturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property valorseguradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorsegurado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property contribuicaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontribuicao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property franquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As coberturasRow
            Get
                Return CType(Me.Rows(index),coberturasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event coberturasRowChanging As coberturasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event coberturasRowChanged As coberturasRowChangeEventHandler
        
    End Class
    
End Class
