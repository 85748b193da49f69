Option Strict Off
Option Explicit On

Partial Public Class dsCliente
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property contatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codsexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodecivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codtipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codprodutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datacadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacadastro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnh_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnh_numero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnh_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnh_categoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnh_validadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnh_validade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnh_primeiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnh_primeira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codprofissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprofissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codatividadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodatividade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codrendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodrenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fantasiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfantasia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fonesmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonesms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigocliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_intermedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_intermedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property apelidoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapelidocliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clientesRow
            Get
                Return CType(Me.Rows(index),clientesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddclientesRow(ByVal row As clientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddclientesRow( _
                    ByVal nome As String,  _
                    ByVal parenta_pessoaRowByNVRI_CLIENTE_PESSOA_RE_NVRF As a_pessoaRow,  _
                    ByVal cpf As String,  _
                    ByVal cnpj As String,  _
                    ByVal parenta_tipodocRowByNVRI_CLIENTE_TIPODOC_RE_NVRF As a_tipodocRow,  _
                    ByVal rg_numero As String,  _
                    ByVal rg_data As Date,  _
                    ByVal rg_orgao As String,  _
                    ByVal nascimento As Date,  _
                    ByVal obs As String,  _
                    ByVal contato As String,  _
                    ByVal parenta_sexoRowByNVRI_CLIENTE_SEXO_RE_NVRF As a_sexoRow,  _
                    ByVal parenta_ecivilRowByNVRI_CLIENTE_ECIVIL_RE_NVRF As a_ecivilRow,  _
                    ByVal parenta_statusclienteRowByNVRI_CLIENTE_STATUS_RE_NVRF As a_statusclienteRow,  _
                    ByVal parenta_tipoclienteRowByNVRI_CLIENTE_TIPO_RE_NVRF As a_tipoclienteRow,  _
                    ByVal codprodutor As Integer,  _
                    ByVal datacadastro As Date,  _
                    ByVal cnh_numero As String,  _
                    ByVal cnh_categoria As String,  _
                    ByVal cnh_validade As Date,  _
                    ByVal cnh_primeira As Date,  _
                    ByVal parenta_profissaoRowByNVRI_CLIENTE_PROFISSAO_RE_NVRF As a_profissaoRow,  _
                    ByVal parenta_atividadeRowByNVRI_CLIENTE_ATIVIDADE_RE_NVRF As a_atividadeRow,  _
                    ByVal parenta_rendaRowByNVRI_CLIENTE_RENDA_RE_NVRF As a_rendaRow,  _
                    ByVal fantasia As String,  _
                    ByVal codigo As Integer,  _
                    ByVal fonesms As String,  _
                    ByVal email As String,  _
                    ByVal codigocliente As String,  _
                    ByVal cod_intermedio As Integer,  _
                    ByVal apelidocliente As String) As clientesRow
            Dim rowclientesRow As clientesRow = CType(Me.NewRow,clientesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nome, Nothing, cpf, cnpj, Nothing, rg_numero, rg_data, rg_orgao, nascimento, obs, contato, Nothing, Nothing, Nothing, Nothing, codprodutor, datacadastro, cnh_numero, cnh_categoria, cnh_validade, cnh_primeira, Nothing, Nothing, Nothing, fantasia, codigo, fonesms, email, codigocliente, cod_intermedio, apelidocliente}
            If (Not (parenta_pessoaRowByNVRI_CLIENTE_PESSOA_RE_NVRF) Is Nothing) Then
                columnValuesArray(2) = parenta_pessoaRowByNVRI_CLIENTE_PESSOA_RE_NVRF(0)
            End If
            If (Not (parenta_tipodocRowByNVRI_CLIENTE_TIPODOC_RE_NVRF) Is Nothing) Then
                columnValuesArray(5) = parenta_tipodocRowByNVRI_CLIENTE_TIPODOC_RE_NVRF(0)
            End If
            If (Not (parenta_sexoRowByNVRI_CLIENTE_SEXO_RE_NVRF) Is Nothing) Then
                columnValuesArray(12) = parenta_sexoRowByNVRI_CLIENTE_SEXO_RE_NVRF(0)
            End If
            If (Not (parenta_ecivilRowByNVRI_CLIENTE_ECIVIL_RE_NVRF) Is Nothing) Then
                columnValuesArray(13) = parenta_ecivilRowByNVRI_CLIENTE_ECIVIL_RE_NVRF(0)
            End If
            If (Not (parenta_statusclienteRowByNVRI_CLIENTE_STATUS_RE_NVRF) Is Nothing) Then
                columnValuesArray(14) = parenta_statusclienteRowByNVRI_CLIENTE_STATUS_RE_NVRF(0)
            End If
            If (Not (parenta_tipoclienteRowByNVRI_CLIENTE_TIPO_RE_NVRF) Is Nothing) Then
                columnValuesArray(15) = parenta_tipoclienteRowByNVRI_CLIENTE_TIPO_RE_NVRF(0)
            End If
            If (Not (parenta_profissaoRowByNVRI_CLIENTE_PROFISSAO_RE_NVRF) Is Nothing) Then
                columnValuesArray(22) = parenta_profissaoRowByNVRI_CLIENTE_PROFISSAO_RE_NVRF(0)
            End If
            If (Not (parenta_atividadeRowByNVRI_CLIENTE_ATIVIDADE_RE_NVRF) Is Nothing) Then
                columnValuesArray(23) = parenta_atividadeRowByNVRI_CLIENTE_ATIVIDADE_RE_NVRF(0)
            End If
            If (Not (parenta_rendaRowByNVRI_CLIENTE_RENDA_RE_NVRF) Is Nothing) Then
                columnValuesArray(24) = parenta_rendaRowByNVRI_CLIENTE_RENDA_RE_NVRF(0)
            End If
            rowclientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclientesRow)
            Return rowclientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodcli(ByVal codcli As Integer) As clientesRow
            Return CType(Me.Rows.Find(New Object() {codcli}),clientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientesDataTable = CType(MyBase.Clone,clientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncodtipodoc = MyBase.Columns("codtipodoc")
            Me.columnrg_numero = MyBase.Columns("rg_numero")
            Me.columnrg_data = MyBase.Columns("rg_data")
            Me.columnrg_orgao = MyBase.Columns("rg_orgao")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnobs = MyBase.Columns("obs")
            Me.columncontato = MyBase.Columns("contato")
            Me.columncodsexo = MyBase.Columns("codsexo")
            Me.columncodecivil = MyBase.Columns("codecivil")
            Me.columncodstatus = MyBase.Columns("codstatus")
            Me.columncodtipo = MyBase.Columns("codtipo")
            Me.columncodprodutor = MyBase.Columns("codprodutor")
            Me.columndatacadastro = MyBase.Columns("datacadastro")
            Me.columncnh_numero = MyBase.Columns("cnh_numero")
            Me.columncnh_categoria = MyBase.Columns("cnh_categoria")
            Me.columncnh_validade = MyBase.Columns("cnh_validade")
            Me.columncnh_primeira = MyBase.Columns("cnh_primeira")
            Me.columncodprofissao = MyBase.Columns("codprofissao")
            Me.columncodatividade = MyBase.Columns("codatividade")
            Me.columncodrenda = MyBase.Columns("codrenda")
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnfonesms = MyBase.Columns("fonesms")
            Me.columnemail = MyBase.Columns("email")
            Me.columncodigocliente = MyBase.Columns("codigocliente")
            Me.columncod_intermedio = MyBase.Columns("cod_intermedio")
            Me.columnapelidocliente = MyBase.Columns("apelidocliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columncodtipodoc = New Global.System.Data.DataColumn("codtipodoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipodoc)
            Me.columnrg_numero = New Global.System.Data.DataColumn("rg_numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg_numero)
            Me.columnrg_data = New Global.System.Data.DataColumn("rg_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg_data)
            Me.columnrg_orgao = New Global.System.Data.DataColumn("rg_orgao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg_orgao)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columncontato = New Global.System.Data.DataColumn("contato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontato)
            Me.columncodsexo = New Global.System.Data.DataColumn("codsexo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodsexo)
            Me.columncodecivil = New Global.System.Data.DataColumn("codecivil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodecivil)
            Me.columncodstatus = New Global.System.Data.DataColumn("codstatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodstatus)
            Me.columncodtipo = New Global.System.Data.DataColumn("codtipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipo)
            Me.columncodprodutor = New Global.System.Data.DataColumn("codprodutor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprodutor)
            Me.columndatacadastro = New Global.System.Data.DataColumn("datacadastro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatacadastro)
            Me.columncnh_numero = New Global.System.Data.DataColumn("cnh_numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnh_numero)
            Me.columncnh_categoria = New Global.System.Data.DataColumn("cnh_categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnh_categoria)
            Me.columncnh_validade = New Global.System.Data.DataColumn("cnh_validade", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnh_validade)
            Me.columncnh_primeira = New Global.System.Data.DataColumn("cnh_primeira", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnh_primeira)
            Me.columncodprofissao = New Global.System.Data.DataColumn("codprofissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprofissao)
            Me.columncodatividade = New Global.System.Data.DataColumn("codatividade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodatividade)
            Me.columncodrenda = New Global.System.Data.DataColumn("codrenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodrenda)
            Me.columnfantasia = New Global.System.Data.DataColumn("fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfantasia)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnfonesms = New Global.System.Data.DataColumn("fonesms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfonesms)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columncodigocliente = New Global.System.Data.DataColumn("codigocliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigocliente)
            Me.columncod_intermedio = New Global.System.Data.DataColumn("cod_intermedio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_intermedio)
            Me.columnapelidocliente = New Global.System.Data.DataColumn("apelidocliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapelidocliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodcli}, true))
            Me.columncodcli.AutoIncrement = true
            Me.columncodcli.AutoIncrementSeed = -1
            Me.columncodcli.AutoIncrementStep = -1
            Me.columncodcli.AllowDBNull = false
            Me.columncodcli.ReadOnly = true
            Me.columncodcli.Unique = true
            Me.columnnome.DefaultValue = CType("",String)
            Me.columnnome.MaxLength = 60
            Me.columncpf.DefaultValue = CType("",String)
            Me.columncpf.MaxLength = 14
            Me.columncnpj.DefaultValue = CType("",String)
            Me.columncnpj.MaxLength = 18
            Me.columnrg_numero.DefaultValue = CType("",String)
            Me.columnrg_numero.MaxLength = 15
            Me.columnrg_orgao.DefaultValue = CType("",String)
            Me.columnrg_orgao.MaxLength = 10
            Me.columnobs.DefaultValue = CType("",String)
            Me.columnobs.MaxLength = 2147483647
            Me.columncontato.DefaultValue = CType("",String)
            Me.columncontato.MaxLength = 50
            Me.columncnh_numero.DefaultValue = CType("",String)
            Me.columncnh_numero.MaxLength = 20
            Me.columncnh_categoria.DefaultValue = CType("",String)
            Me.columncnh_categoria.MaxLength = 5
            Me.columnfantasia.DefaultValue = CType("",String)
            Me.columnfantasia.MaxLength = 60
            Me.columnfonesms.MaxLength = 15
            Me.columnemail.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewclientesRow() As clientesRow
            Return CType(Me.NewRow,clientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clientesRowChanged(Me, New clientesRowChangeEvent(CType(e.Row,clientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clientesRowChanging(Me, New clientesRowChangeEvent(CType(e.Row,clientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clientesRowDeleted(Me, New clientesRowChangeEvent(CType(e.Row,clientesRow), e.Action))
        End Sub
        
    End Class
    
End Class
