Option Strict Off
Option Explicit On

Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class itensDataTable
        Inherits Global.System.Data.TypedTableBase(Of itensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property dtinclusaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinclusao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property dtinicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtinicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property maeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property string1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstring1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property dtfinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property rgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property rgemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property rgorgaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgorgao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tipoconsorcioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoconsorcio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property prazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property indiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property bemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property cartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property valormensalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalormensal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As itensRow
            Get
                Return CType(Me.Rows(index),itensRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event itensRowChanging As itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event itensRowChanged As itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event itensRowDeleting As itensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event itensRowDeleted As itensRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AdditensRow(ByVal row As itensRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AdditensRow( _
                    ByVal nitem As String,  _
                    ByVal anofab As String,  _
                    ByVal anomod As String,  _
                    ByVal descr As String,  _
                    ByVal placa As String,  _
                    ByVal chassi As String,  _
                    ByVal renavam As String,  _
                    ByVal ci As String,  _
                    ByVal bonus As String,  _
                    ByVal combustivel As String,  _
                    ByVal cor As String,  _
                    ByVal passageiros As String,  _
                    ByVal uso As String,  _
                    ByVal tipofranquia As String,  _
                    ByVal vlfranquia As String,  _
                    ByVal kitgas As String,  _
                    ByVal rastreador As String,  _
                    ByVal licenciamento As String,  _
                    ByVal blindado As String,  _
                    ByVal chaveitem As Integer,  _
                    ByVal codigofipe As String,  _
                    ByVal titular As String,  _
                    ByVal sexo As String,  _
                    ByVal nascimento As String,  _
                    ByVal ecivil As String,  _
                    ByVal dtinclusao As String,  _
                    ByVal dtinicio As String,  _
                    ByVal mae As String,  _
                    ByVal string1 As String,  _
                    ByVal dtfinal As String,  _
                    ByVal cpf As String,  _
                    ByVal rg As String,  _
                    ByVal rgemissao As String,  _
                    ByVal rgorgao As String,  _
                    ByVal tipoconsorcio As String,  _
                    ByVal grupo As String,  _
                    ByVal cota As String,  _
                    ByVal prazo As String,  _
                    ByVal indice As String,  _
                    ByVal valor As String,  _
                    ByVal bem As String,  _
                    ByVal produto As String,  _
                    ByVal cartao As String,  _
                    ByVal valormensal As String) As itensRow
            Dim rowitensRow As itensRow = CType(Me.NewRow,itensRow)
            Dim columnValuesArray() As Object = New Object() {nitem, anofab, anomod, descr, placa, chassi, renavam, ci, bonus, combustivel, cor, passageiros, uso, tipofranquia, vlfranquia, kitgas, rastreador, licenciamento, blindado, chaveitem, codigofipe, titular, sexo, nascimento, ecivil, dtinclusao, dtinicio, mae, string1, dtfinal, cpf, rg, rgemissao, rgorgao, tipoconsorcio, grupo, cota, prazo, indice, valor, bem, produto, cartao, valormensal}
            rowitensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowitensRow)
            Return rowitensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As itensDataTable = CType(MyBase.Clone,itensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New itensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columnanofab = MyBase.Columns("anofab")
            Me.columnanomod = MyBase.Columns("anomod")
            Me.columndescr = MyBase.Columns("descr")
            Me.columnplaca = MyBase.Columns("placa")
            Me.columnchassi = MyBase.Columns("chassi")
            Me.columnrenavam = MyBase.Columns("renavam")
            Me.columnci = MyBase.Columns("ci")
            Me.columnbonus = MyBase.Columns("bonus")
            Me.columncombustivel = MyBase.Columns("combustivel")
            Me.columncor = MyBase.Columns("cor")
            Me.columnpassageiros = MyBase.Columns("passageiros")
            Me.columnuso = MyBase.Columns("uso")
            Me.columntipofranquia = MyBase.Columns("tipofranquia")
            Me.columnvlfranquia = MyBase.Columns("vlfranquia")
            Me.columnkitgas = MyBase.Columns("kitgas")
            Me.columnrastreador = MyBase.Columns("rastreador")
            Me.columnlicenciamento = MyBase.Columns("licenciamento")
            Me.columnblindado = MyBase.Columns("blindado")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columncodigofipe = MyBase.Columns("codigofipe")
            Me.columntitular = MyBase.Columns("titular")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnecivil = MyBase.Columns("ecivil")
            Me.columndtinclusao = MyBase.Columns("dtinclusao")
            Me.columndtinicio = MyBase.Columns("dtinicio")
            Me.columnmae = MyBase.Columns("mae")
            Me.columnstring1 = MyBase.Columns("string1")
            Me.columndtfinal = MyBase.Columns("dtfinal")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columnrg = MyBase.Columns("rg")
            Me.columnrgemissao = MyBase.Columns("rgemissao")
            Me.columnrgorgao = MyBase.Columns("rgorgao")
            Me.columntipoconsorcio = MyBase.Columns("tipoconsorcio")
            Me.columngrupo = MyBase.Columns("grupo")
            Me.columncota = MyBase.Columns("cota")
            Me.columnprazo = MyBase.Columns("prazo")
            Me.columnindice = MyBase.Columns("indice")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnbem = MyBase.Columns("bem")
            Me.columnproduto = MyBase.Columns("produto")
            Me.columncartao = MyBase.Columns("cartao")
            Me.columnvalormensal = MyBase.Columns("valormensal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columnanofab = New Global.System.Data.DataColumn("anofab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanofab)
            Me.columnanomod = New Global.System.Data.DataColumn("anomod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanomod)
            Me.columndescr = New Global.System.Data.DataColumn("descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescr)
            Me.columnplaca = New Global.System.Data.DataColumn("placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaca)
            Me.columnchassi = New Global.System.Data.DataColumn("chassi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchassi)
            Me.columnrenavam = New Global.System.Data.DataColumn("renavam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrenavam)
            Me.columnci = New Global.System.Data.DataColumn("ci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnci)
            Me.columnbonus = New Global.System.Data.DataColumn("bonus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonus)
            Me.columncombustivel = New Global.System.Data.DataColumn("combustivel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncombustivel)
            Me.columncor = New Global.System.Data.DataColumn("cor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncor)
            Me.columnpassageiros = New Global.System.Data.DataColumn("passageiros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassageiros)
            Me.columnuso = New Global.System.Data.DataColumn("uso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuso)
            Me.columntipofranquia = New Global.System.Data.DataColumn("tipofranquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipofranquia)
            Me.columnvlfranquia = New Global.System.Data.DataColumn("vlfranquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfranquia)
            Me.columnkitgas = New Global.System.Data.DataColumn("kitgas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkitgas)
            Me.columnrastreador = New Global.System.Data.DataColumn("rastreador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrastreador)
            Me.columnlicenciamento = New Global.System.Data.DataColumn("licenciamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlicenciamento)
            Me.columnblindado = New Global.System.Data.DataColumn("blindado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblindado)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columncodigofipe = New Global.System.Data.DataColumn("codigofipe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigofipe)
            Me.columntitular = New Global.System.Data.DataColumn("titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitular)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnecivil = New Global.System.Data.DataColumn("ecivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecivil)
            Me.columndtinclusao = New Global.System.Data.DataColumn("dtinclusao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinclusao)
            Me.columndtinicio = New Global.System.Data.DataColumn("dtinicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtinicio)
            Me.columnmae = New Global.System.Data.DataColumn("mae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmae)
            Me.columnstring1 = New Global.System.Data.DataColumn("string1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstring1)
            Me.columndtfinal = New Global.System.Data.DataColumn("dtfinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinal)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columnrg = New Global.System.Data.DataColumn("rg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg)
            Me.columnrgemissao = New Global.System.Data.DataColumn("rgemissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgemissao)
            Me.columnrgorgao = New Global.System.Data.DataColumn("rgorgao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgorgao)
            Me.columntipoconsorcio = New Global.System.Data.DataColumn("tipoconsorcio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoconsorcio)
            Me.columngrupo = New Global.System.Data.DataColumn("grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo)
            Me.columncota = New Global.System.Data.DataColumn("cota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncota)
            Me.columnprazo = New Global.System.Data.DataColumn("prazo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprazo)
            Me.columnindice = New Global.System.Data.DataColumn("indice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindice)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columnbem = New Global.System.Data.DataColumn("bem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbem)
            Me.columnproduto = New Global.System.Data.DataColumn("produto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproduto)
            Me.columncartao = New Global.System.Data.DataColumn("cartao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartao)
            Me.columnvalormensal = New Global.System.Data.DataColumn("valormensal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalormensal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewitensRow() As itensRow
            Return CType(Me.NewRow,itensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New itensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(itensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.itensRowChangedEvent) Is Nothing) Then
                RaiseEvent itensRowChanged(Me, New itensRowChangeEvent(CType(e.Row,itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.itensRowChangingEvent) Is Nothing) Then
                RaiseEvent itensRowChanging(Me, New itensRowChangeEvent(CType(e.Row,itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.itensRowDeletedEvent) Is Nothing) Then
                RaiseEvent itensRowDeleted(Me, New itensRowChangeEvent(CType(e.Row,itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.itensRowDeletingEvent) Is Nothing) Then
                RaiseEvent itensRowDeleting(Me, New itensRowChangeEvent(CType(e.Row,itensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveitensRow(ByVal row As itensRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSeguro = New dsSeguro()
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
            attribute2.FixedValue = "itensDataTable"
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
    
End Class
