Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sinistrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistrosRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columncod_status As Global.System.Data.DataColumn
        
        Private columncod_natureza As Global.System.Data.DataColumn
        
        Private columncod_guincho As Global.System.Data.DataColumn
        
        Private columncod_culpa As Global.System.Data.DataColumn
        
        Private columncod_relcondutor As Global.System.Data.DataColumn
        
        Private columncod_clicondutor As Global.System.Data.DataColumn
        
        Private columncod_tipooficina As Global.System.Data.DataColumn
        
        Private columncod_clioficina As Global.System.Data.DataColumn
        
        Private columndtcadastro As Global.System.Data.DataColumn
        
        Private columndtaviso As Global.System.Data.DataColumn
        
        Private columndtsinistro As Global.System.Data.DataColumn
        
        Private columnhrsinistro As Global.System.Data.DataColumn
        
        Private columnnbo As Global.System.Data.DataColumn
        
        Private columnlocalbo As Global.System.Data.DataColumn
        
        Private columnnaviso As Global.System.Data.DataColumn
        
        Private columnnvistoria As Global.System.Data.DataColumn
        
        Private columnlocalsinistro As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columndanos As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columnvltotal As Global.System.Data.DataColumn
        
        Private columnvlcoberto As Global.System.Data.DataColumn
        
        Private columnvlfranquia As Global.System.Data.DataColumn
        
        Private columnvlindenizado As Global.System.Data.DataColumn
        
        Private columnvlparticular As Global.System.Data.DataColumn
        
        Private columnvlterceiros As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columndtiniciovig As Global.System.Data.DataColumn
        
        Private columndtfinalvig As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        Private columnramo_descricao As Global.System.Data.DataColumn
        
        Private columnseguradora_descricao As Global.System.Data.DataColumn
        
        Private columnprodutor_descricao As Global.System.Data.DataColumn
        
        Private columnnatureza_descricao As Global.System.Data.DataColumn
        
        Private columnstatus_descricao As Global.System.Data.DataColumn
        
        Private columninformacondutor As Global.System.Data.DataColumn
        
        Private columninformaoficina As Global.System.Data.DataColumn
        
        Private columncliente_nome As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columncliente_codcli As Global.System.Data.DataColumn
        
        Private columncod_grupo As Global.System.Data.DataColumn
        
        Private columnadvogado As Global.System.Data.DataColumn
        
        Private columnreclamante As Global.System.Data.DataColumn
        
        Private columnvaloracao As Global.System.Data.DataColumn
        
        Private columnmotivorecusa As Global.System.Data.DataColumn
        
        Private columncodpessoa As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event sinistrosRowDeleted As sinistrosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddsinistrosRow(ByVal row As sinistrosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddsinistrosRow( _
                    ByVal chaveitem As Integer,  _
                    ByVal cod_status As Integer,  _
                    ByVal cod_natureza As Integer,  _
                    ByVal cod_guincho As Integer,  _
                    ByVal cod_culpa As Integer,  _
                    ByVal cod_relcondutor As Integer,  _
                    ByVal cod_clicondutor As Integer,  _
                    ByVal cod_tipooficina As Integer,  _
                    ByVal cod_clioficina As Integer,  _
                    ByVal dtcadastro As Date,  _
                    ByVal dtaviso As Date,  _
                    ByVal dtsinistro As Date,  _
                    ByVal hrsinistro As System.TimeSpan,  _
                    ByVal nbo As String,  _
                    ByVal localbo As String,  _
                    ByVal naviso As String,  _
                    ByVal nvistoria As String,  _
                    ByVal localsinistro As String,  _
                    ByVal descricao As String,  _
                    ByVal danos As String,  _
                    ByVal obs As String,  _
                    ByVal vltotal As Decimal,  _
                    ByVal vlcoberto As Decimal,  _
                    ByVal vlfranquia As Decimal,  _
                    ByVal vlindenizado As Decimal,  _
                    ByVal vlparticular As Decimal,  _
                    ByVal vlterceiros As Decimal,  _
                    ByVal descricaoseguro As String,  _
                    ByVal dtiniciovig As Date,  _
                    ByVal dtfinalvig As Date,  _
                    ByVal napolice As String,  _
                    ByVal ramo_descricao As String,  _
                    ByVal seguradora_descricao As String,  _
                    ByVal produtor_descricao As String,  _
                    ByVal natureza_descricao As String,  _
                    ByVal status_descricao As String,  _
                    ByVal informacondutor As Boolean,  _
                    ByVal informaoficina As Boolean,  _
                    ByVal cliente_nome As String,  _
                    ByVal chaveproposta As Integer,  _
                    ByVal cliente_codcli As Integer,  _
                    ByVal cod_grupo As Integer,  _
                    ByVal advogado As String,  _
                    ByVal reclamante As String,  _
                    ByVal valoracao As Decimal,  _
                    ByVal motivorecusa As String,  _
                    ByVal codpessoa As Integer) As sinistrosRow
            Dim rowsinistrosRow As sinistrosRow = CType(Me.NewRow,sinistrosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveitem, cod_status, cod_natureza, cod_guincho, cod_culpa, cod_relcondutor, cod_clicondutor, cod_tipooficina, cod_clioficina, dtcadastro, dtaviso, dtsinistro, hrsinistro, nbo, localbo, naviso, nvistoria, localsinistro, descricao, danos, obs, vltotal, vlcoberto, vlfranquia, vlindenizado, vlparticular, vlterceiros, descricaoseguro, dtiniciovig, dtfinalvig, napolice, ramo_descricao, seguradora_descricao, produtor_descricao, natureza_descricao, status_descricao, informacondutor, informaoficina, cliente_nome, chaveproposta, cliente_codcli, cod_grupo, advogado, reclamante, valoracao, motivorecusa, codpessoa}
            rowsinistrosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinistrosRow)
            Return rowsinistrosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As sinistrosRow
            Return CType(Me.Rows.Find(New Object() {codigo}),sinistrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistrosDataTable = CType(MyBase.Clone,sinistrosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistrosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columncod_natureza = MyBase.Columns("cod_natureza")
            Me.columncod_guincho = MyBase.Columns("cod_guincho")
            Me.columncod_culpa = MyBase.Columns("cod_culpa")
            Me.columncod_relcondutor = MyBase.Columns("cod_relcondutor")
            Me.columncod_clicondutor = MyBase.Columns("cod_clicondutor")
            Me.columncod_tipooficina = MyBase.Columns("cod_tipooficina")
            Me.columncod_clioficina = MyBase.Columns("cod_clioficina")
            Me.columndtcadastro = MyBase.Columns("dtcadastro")
            Me.columndtaviso = MyBase.Columns("dtaviso")
            Me.columndtsinistro = MyBase.Columns("dtsinistro")
            Me.columnhrsinistro = MyBase.Columns("hrsinistro")
            Me.columnnbo = MyBase.Columns("nbo")
            Me.columnlocalbo = MyBase.Columns("localbo")
            Me.columnnaviso = MyBase.Columns("naviso")
            Me.columnnvistoria = MyBase.Columns("nvistoria")
            Me.columnlocalsinistro = MyBase.Columns("localsinistro")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columndanos = MyBase.Columns("danos")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnvltotal = MyBase.Columns("vltotal")
            Me.columnvlcoberto = MyBase.Columns("vlcoberto")
            Me.columnvlfranquia = MyBase.Columns("vlfranquia")
            Me.columnvlindenizado = MyBase.Columns("vlindenizado")
            Me.columnvlparticular = MyBase.Columns("vlparticular")
            Me.columnvlterceiros = MyBase.Columns("vlterceiros")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnramo_descricao = MyBase.Columns("ramo_descricao")
            Me.columnseguradora_descricao = MyBase.Columns("seguradora_descricao")
            Me.columnprodutor_descricao = MyBase.Columns("produtor_descricao")
            Me.columnnatureza_descricao = MyBase.Columns("natureza_descricao")
            Me.columnstatus_descricao = MyBase.Columns("status_descricao")
            Me.columninformacondutor = MyBase.Columns("informacondutor")
            Me.columninformaoficina = MyBase.Columns("informaoficina")
            Me.columncliente_nome = MyBase.Columns("cliente_nome")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columncliente_codcli = MyBase.Columns("cliente_codcli")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columnadvogado = MyBase.Columns("advogado")
            Me.columnreclamante = MyBase.Columns("reclamante")
            Me.columnvaloracao = MyBase.Columns("valoracao")
            Me.columnmotivorecusa = MyBase.Columns("motivorecusa")
            Me.columncodpessoa = MyBase.Columns("codpessoa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columncod_natureza = New Global.System.Data.DataColumn("cod_natureza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_natureza)
            Me.columncod_guincho = New Global.System.Data.DataColumn("cod_guincho", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_guincho)
            Me.columncod_culpa = New Global.System.Data.DataColumn("cod_culpa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_culpa)
            Me.columncod_relcondutor = New Global.System.Data.DataColumn("cod_relcondutor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_relcondutor)
            Me.columncod_clicondutor = New Global.System.Data.DataColumn("cod_clicondutor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_clicondutor)
            Me.columncod_tipooficina = New Global.System.Data.DataColumn("cod_tipooficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tipooficina)
            Me.columncod_clioficina = New Global.System.Data.DataColumn("cod_clioficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_clioficina)
            Me.columndtcadastro = New Global.System.Data.DataColumn("dtcadastro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtcadastro)
            Me.columndtaviso = New Global.System.Data.DataColumn("dtaviso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtaviso)
            Me.columndtsinistro = New Global.System.Data.DataColumn("dtsinistro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtsinistro)
            Me.columnhrsinistro = New Global.System.Data.DataColumn("hrsinistro", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhrsinistro)
            Me.columnnbo = New Global.System.Data.DataColumn("nbo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbo)
            Me.columnlocalbo = New Global.System.Data.DataColumn("localbo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalbo)
            Me.columnnaviso = New Global.System.Data.DataColumn("naviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaviso)
            Me.columnnvistoria = New Global.System.Data.DataColumn("nvistoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvistoria)
            Me.columnlocalsinistro = New Global.System.Data.DataColumn("localsinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalsinistro)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columndanos = New Global.System.Data.DataColumn("danos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndanos)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columnvltotal = New Global.System.Data.DataColumn("vltotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvltotal)
            Me.columnvlcoberto = New Global.System.Data.DataColumn("vlcoberto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlcoberto)
            Me.columnvlfranquia = New Global.System.Data.DataColumn("vlfranquia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfranquia)
            Me.columnvlindenizado = New Global.System.Data.DataColumn("vlindenizado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlindenizado)
            Me.columnvlparticular = New Global.System.Data.DataColumn("vlparticular", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlparticular)
            Me.columnvlterceiros = New Global.System.Data.DataColumn("vlterceiros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlterceiros)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnramo_descricao = New Global.System.Data.DataColumn("ramo_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnramo_descricao)
            Me.columnseguradora_descricao = New Global.System.Data.DataColumn("seguradora_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseguradora_descricao)
            Me.columnprodutor_descricao = New Global.System.Data.DataColumn("produtor_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprodutor_descricao)
            Me.columnnatureza_descricao = New Global.System.Data.DataColumn("natureza_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatureza_descricao)
            Me.columnstatus_descricao = New Global.System.Data.DataColumn("status_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_descricao)
            Me.columninformacondutor = New Global.System.Data.DataColumn("informacondutor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninformacondutor)
            Me.columninformaoficina = New Global.System.Data.DataColumn("informaoficina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninformaoficina)
            Me.columncliente_nome = New Global.System.Data.DataColumn("cliente_nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_nome)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columncliente_codcli = New Global.System.Data.DataColumn("cliente_codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_codcli)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columnadvogado = New Global.System.Data.DataColumn("advogado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadvogado)
            Me.columnreclamante = New Global.System.Data.DataColumn("reclamante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreclamante)
            Me.columnvaloracao = New Global.System.Data.DataColumn("valoracao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaloracao)
            Me.columnmotivorecusa = New Global.System.Data.DataColumn("motivorecusa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivorecusa)
            Me.columncodpessoa = New Global.System.Data.DataColumn("codpessoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpessoa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columnnbo.MaxLength = 20
            Me.columnlocalbo.MaxLength = 30
            Me.columnnaviso.MaxLength = 20
            Me.columnnvistoria.MaxLength = 20
            Me.columnlocalsinistro.MaxLength = 200
            Me.columndescricao.MaxLength = 500
            Me.columndanos.MaxLength = 500
            Me.columndescricaoseguro.MaxLength = 200
            Me.columnnapolice.MaxLength = 20
            Me.columnramo_descricao.MaxLength = 20
            Me.columnseguradora_descricao.MaxLength = 20
            Me.columnprodutor_descricao.MaxLength = 20
            Me.columnnatureza_descricao.MaxLength = 30
            Me.columnstatus_descricao.MaxLength = 25
            Me.columncliente_nome.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewsinistrosRow() As sinistrosRow
            Return CType(Me.NewRow,sinistrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistrosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sinistrosRowChanged(Me, New sinistrosRowChangeEvent(CType(e.Row,sinistrosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sinistrosRowChanging(Me, New sinistrosRowChangeEvent(CType(e.Row,sinistrosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sinistrosRowDeleted(Me, New sinistrosRowChangeEvent(CType(e.Row,sinistrosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sinistrosRowDeleting(Me, New sinistrosRowChangeEvent(CType(e.Row,sinistrosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovesinistrosRow(ByVal row As sinistrosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSinistro = New dsSinistro()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sinistrosDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sinistro_naturezaDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinistro_naturezaRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columncodigo_tipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_natureza"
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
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
        Public ReadOnly Property codigo_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_tipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_naturezaRow
            Get
                Return CType(Me.Rows(index),sinistro_naturezaRow)
            End Get
        End Property
        
    End Class
    
End Class
