Partial Public Class emp01DataSet
    
    ''' <summary>
    ''' The table fields are what the movimento and Produtos properties return; InitClass creates
    ''' them and InitVars re-reads them from the Tables collection by name.
    ''' </summary>
    Private tablemovimento As movimentoDataTable
    
    Private tableProdutos As ProdutosDataTable
    
    ''' <summary>
    ''' The relation named movimento_Produtos links movimento.CodPro on the parent side to
    ''' Produtos.estoque_codigo on the child side; InitClass builds it and InitVars re-reads it.
    ''' </summary>
    Private relationmovimento_Produtos As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        ' BeginInit before InitClass and EndInit after it make the tables, constraints and
        ' relation one initialisation, with EndInit applying whatever the DataSet defers until
        ' then.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property movimento() As movimentoDataTable
        Get
            Return Me.tablemovimento
        End Get
    End Property
    
    Public ReadOnly Property Produtos() As ProdutosDataTable
        Get
            Return Me.tableProdutos
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies the structure (tables, constraints and relations) but no rows;
        ' InitVars then points this clone's fields at its own copied tables and relation, so its
        ' typed properties return the clone's objects.
        Dim cln As emp01DataSet = CType(MyBase.Clone,emp01DataSet)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        ' Tables are found by name; a name that is not present gives Nothing, and the If then
        ' leaves that field Nothing and skips the table's InitVars.
        Me.tablemovimento = CType(MyBase.Tables("movimento"),movimentoDataTable)
        If (Not (Me.tablemovimento) Is Nothing) Then
            Me.tablemovimento.InitVars
        End If
        Me.tableProdutos = CType(MyBase.Tables("Produtos"),ProdutosDataTable)
        If (Not (Me.tableProdutos) Is Nothing) Then
            Me.tableProdutos.InitVars
        End If
        ' A relation that is not present gives Nothing from this lookup by name rather than an
        ' error.
        Me.relationmovimento_Produtos = Me.Relations("movimento_Produtos")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "emp01DataSet"
        Me.Namespace = "http://tempuri.org/emp01DataSet.xsd"
        ' With EnforceConstraints on, the Produtos key is checked as rows are added or changed, so
        ' a repeated estoque_codigo throws ConstraintException.
        Me.EnforceConstraints = true
        Me.tablemovimento = New movimentoDataTable()
        MyBase.Tables.Add(Me.tablemovimento)
        Me.tableProdutos = New ProdutosDataTable()
        MyBase.Tables.Add(Me.tableProdutos)
        ' The False argument creates no UniqueConstraint or ForeignKeyConstraint for the relation,
        ' so CodPro values may repeat in movimento and need not exist in Produtos; GetChildRows on
        ' a movimento row with CodPro "10" returns the Produtos rows whose estoque_codigo is "10",
        ' at most one because that column is the primary key.
        Me.relationmovimento_Produtos = New Global.System.Data.DataRelation("movimento_Produtos", New Global.System.Data.DataColumn() {Me.tablemovimento.CodProColumn}, New Global.System.Data.DataColumn() {Me.tableProdutos.estoque_codigoColumn}, false)
        Me.Relations.Add(Me.relationmovimento_Produtos)
    End Sub
    
    Partial Public Class movimentoDataTable
        
        Public Sub New()
            MyBase.New
            ' This name is the one that emp01DataSet.InitVars looks up with Tables("movimento"),
            ' so the two strings must match.
            Me.TableName = "movimento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its column field as it is, giving typed code a DataColumn
        ''' to index rows or build relations with, as emp01DataSet.InitClass does with CodProColumn.
        ''' </summary>
        Public ReadOnly Property CodProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPro
            End Get
        End Property
        
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        Public ReadOnly Property lançamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlançamento
            End Get
        End Property
        
        Public ReadOnly Property referênciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreferência
            End Get
        End Property
        
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        
        Public ReadOnly Property CliForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliFor
            End Get
        End Property
        
        Public ReadOnly Property NumDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDoc
            End Get
        End Property
        
        Public ReadOnly Property qteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte
            End Get
        End Property
        
        Public ReadOnly Property CustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusto
            End Get
        End Property
        
        Public ReadOnly Property ValUnitárioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValUnitário
            End Get
        End Property
        
        Public ReadOnly Property descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesconto
            End Get
        End Property
        
        Public ReadOnly Property acrescimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacrescimo
            End Get
        End Property
        
        Public ReadOnly Property atualizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatualizado
            End Get
        End Property
        
        Public ReadOnly Property vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendedor
            End Get
        End Property
        
        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property
        
        Public ReadOnly Property qteAnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqteAnterior
            End Get
        End Property
        
        Public ReadOnly Property clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so Count also
        ''' counts rows pending deletion.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 makes Rows throw IndexOutOfRangeException, and the CType
        ''' needs the stored row to be a movimentoRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As movimentoRow
            Get
                Return CType(Me.Rows(index),movimentoRow)
            End Get
        End Property
        
        Public Event movimentoRowChanging As movimentoRowChangeEventHandler
        
        Public Event movimentoRowChanged As movimentoRowChangeEventHandler
        
        Public Event movimentoRowDeleting As movimentoRowChangeEventHandler
        
        Public Event movimentoRowDeleted As movimentoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be new and made by this table's NewRow; a row belonging to another table
        ''' throws ArgumentException, as does one already in this table.
        ''' </summary>
        Public Overloads Sub AddmovimentoRow(ByVal row As movimentoRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddmovimentoRow(ByVal CodPro As String, ByVal Data As Date, ByVal referência As String, ByVal tipo As String, ByVal CliFor As Integer, ByVal NumDoc As String, ByVal qte As Double, ByVal Custo As Decimal, ByVal ValUnitário As Decimal, ByVal desconto As Decimal, ByVal acrescimo As Decimal, ByVal atualizado As String, ByVal vendedor As Integer, ByVal Hora As Date, ByVal qteAnterior As Decimal, ByVal cliente As String) As movimentoRow
            Dim rowmovimentoRow As movimentoRow = CType(Me.NewRow,movimentoRow)
            ' Values are placed by position in the same order as the Column properties above
            ' (CodPro, Data, lançamento, referência and so on), 17 slots for 16 parameters; the
            ' Nothing in the lançamento slot makes ItemArray leave that column as NewRow set it,
            ' at its default or next auto-increment value.
            Dim columnValuesArray() As Object = New Object() {CodPro, Data, Nothing, referência, tipo, CliFor, NumDoc, qte, Custo, ValUnitário, desconto, acrescimo, atualizado, vendedor, Hora, qteAnterior, cliente}
            ' A value that does not convert to its column's type throws ArgumentException here,
            ' before the row is added.
            rowmovimentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmovimentoRow)
            Return rowmovimentoRow
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is a movimentoDataTable because CreateInstance below returns one, so this
            ' CType succeeds; the copy has the columns and constraints but no rows, and InitVars
            ' is then run on it.
            Dim cln As movimentoDataTable = CType(MyBase.Clone,movimentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable calls CreateInstance when it clones or copies, so without this override
            ' the copy would be a plain DataTable.
            Return New movimentoDataTable()
        End Function
    End Class
    
    Partial Public Class ProdutosDataTable
        
        ''' <summary>
        ''' The order of these Add calls fixes each column's ordinal, and so the positions an
        ''' ItemArray must follow; there are 59 columns in all.
        ''' </summary>
        Private Sub InitClass()
            Me.columnestoque_codigo = MyBase.Columns.Add("estoque_codigo", GetType(String))
            Me.columnestoque_referência = MyBase.Columns.Add("estoque_referência", GetType(String))
            Me.columnestoque_descrição = MyBase.Columns.Add("estoque_descrição", GetType(String))
            Me.columnestoque_descrição2 = MyBase.Columns.Add("estoque_descrição2", GetType(String))
            Me.columnestoque_DescrReduzida = MyBase.Columns.Add("estoque_DescrReduzida", GetType(String))
            Me.columnestoque_CodBarras = MyBase.Columns.Add("estoque_CodBarras", GetType(String))
            Me.columnEstoque_Anterior = MyBase.Columns.Add("Estoque_Anterior", GetType(Decimal))
            ' Column names are looked up ignoring case when there is no exact match, so
            ' Columns("entradas") finds Entradas.
            Me.columnEntradas = MyBase.Columns.Add("Entradas", GetType(Decimal))
            Me.columnSaídas = MyBase.Columns.Add("Saídas", GetType(Decimal))
            Me.columnestoque_reserva = MyBase.Columns.Add("estoque_reserva", GetType(Decimal))
            Me.columnestoque_minimo = MyBase.Columns.Add("estoque_minimo", GetType(Decimal))
            Me.columnestoque_pedido = MyBase.Columns.Add("estoque_pedido", GetType(Decimal))
            Me.columnestoque_custoMédio = MyBase.Columns.Add("estoque_custoMédio", GetType(Decimal))
            Me.columnestoque_CustoReposição = MyBase.Columns.Add("estoque_CustoReposição", GetType(Decimal))
            Me.columnestoque_avista = MyBase.Columns.Add("estoque_avista", GetType(Decimal))
            Me.columnestoque_tabela = MyBase.Columns.Add("estoque_tabela", GetType(Decimal))
            Me.columnestoque_promocao = MyBase.Columns.Add("estoque_promocao", GetType(Decimal))
            Me.columnestoque_desconto = MyBase.Columns.Add("estoque_desconto", GetType(Decimal))
            Me.columnestoque_clafiscal = MyBase.Columns.Add("estoque_clafiscal", GetType(String))
            Me.columnestoque_pesoliq = MyBase.Columns.Add("estoque_pesoliq", GetType(Decimal))
            Me.columnestoque_pesobru = MyBase.Columns.Add("estoque_pesobru", GetType(Decimal))
            Me.columnestoque_unidade = MyBase.Columns.Add("estoque_unidade", GetType(String))
            Me.columnestoque_codfor = MyBase.Columns.Add("estoque_codfor", GetType(String))
            ' Date, Decimal and Boolean columns hold DBNull.Value when nothing is set, so reading
            ' such a cell into a typed variable needs a DBNull check first.
            Me.columnestoque_ultdata = MyBase.Columns.Add("estoque_ultdata", GetType(Date))
            Me.columnestoque_ultqte = MyBase.Columns.Add("estoque_ultqte", GetType(String))
            Me.columnestoque_ultcusto = MyBase.Columns.Add("estoque_ultcusto", GetType(Decimal))
            Me.columnestoque_ultprazo = MyBase.Columns.Add("estoque_ultprazo", GetType(String))
            Me.columnestoque_linha = MyBase.Columns.Add("estoque_linha", GetType(Integer))
            Me.columnestoque_setor = MyBase.Columns.Add("estoque_setor", GetType(Integer))
            Me.columnestoque_figura = MyBase.Columns.Add("estoque_figura", GetType(String))
            Me.columnestoque_memo = MyBase.Columns.Add("estoque_memo", GetType(String))
            Me.columnestoque_icms = MyBase.Columns.Add("estoque_icms", GetType(Decimal))
            Me.columnestoque_Cadastro = MyBase.Columns.Add("estoque_Cadastro", GetType(Date))
            Me.columnestoque_UltVenda = MyBase.Columns.Add("estoque_UltVenda", GetType(Date))
            Me.columnestoque_margem = MyBase.Columns.Add("estoque_margem", GetType(Decimal))
            Me.columnestoque_margem2 = MyBase.Columns.Add("estoque_margem2", GetType(Decimal))
            Me.columnestoque_margem3 = MyBase.Columns.Add("estoque_margem3", GetType(Decimal))
            Me.columnestoque_marca = MyBase.Columns.Add("estoque_marca", GetType(Integer))
            Me.columnestoque_grade = MyBase.Columns.Add("estoque_grade", GetType(Boolean))
            Me.columnestoque_ativo = MyBase.Columns.Add("estoque_ativo", GetType(Boolean))
            Me.columnMoeda = MyBase.Columns.Add("Moeda", GetType(Integer))
            Me.columnestoque_local = MyBase.Columns.Add("estoque_local", GetType(Integer))
            Me.columnTipoProduto = MyBase.Columns.Add("TipoProduto", GetType(Integer))
            Me.columnSitTributária = MyBase.Columns.Add("SitTributária", GetType(String))
            Me.columndecimais = MyBase.Columns.Add("decimais", GetType(String))
            Me.columncomissionar = MyBase.Columns.Add("comissionar", GetType(Boolean))
            Me.columnBaixaEstoque = MyBase.Columns.Add("BaixaEstoque", GetType(Boolean))
            Me.columnIcmsBaseCalc = MyBase.Columns.Add("IcmsBaseCalc", GetType(Decimal))
            Me.columnSubstTributária = MyBase.Columns.Add("SubstTributária", GetType(Boolean))
            Me.columnCodSubstTributária = MyBase.Columns.Add("CodSubstTributária", GetType(String))
            Me.columnSubstMargem = MyBase.Columns.Add("SubstMargem", GetType(String))
            Me.columnModalBCIcms = MyBase.Columns.Add("ModalBCIcms", GetType(String))
            Me.columnModalBCIcmsSubst = MyBase.Columns.Add("ModalBCIcmsSubst", GetType(String))
            Me.columnSitTribIpi = MyBase.Columns.Add("SitTribIpi", GetType(String))
            Me.columnCodEnquadIPi = MyBase.Columns.Add("CodEnquadIPi", GetType(String))
            Me.columnIcmsSubsTTrib = MyBase.Columns.Add("IcmsSubsTTrib", GetType(Decimal))
            Me.columncfop = MyBase.Columns.Add("cfop", GetType(String))
            Me.columnNCM = MyBase.Columns.Add("NCM", GetType(String))
            Me.columnPercomissao = MyBase.Columns.Add("Percomissao", GetType(Decimal))
            ' isPrimaryKey True also makes estoque_codigo the table's PrimaryKey, which sets
            ' AllowDBNull to False; a row without a code then throws NoNullAllowedException, a
            ' repeated code throws ConstraintException while constraints are enforced, and
            ' Rows.Find(code) can look up a product.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnestoque_codigo}, true))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this from NewRow, so every row this table makes is a ProdutosRow.
            Return New ProdutosRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the same row class that NewRowFromBuilder creates.
            Return GetType(ProdutosRow)
        End Function
    End Class
    
    Partial Public Class movimentoRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder carries the table that asked for the row; the CType keeps it as a typed
            ' movimentoDataTable and throws InvalidCastException if another kind of table built
            ' the row.
            MyBase.New(rb)
            Me.tablemovimento = CType(Me.Table,movimentoDataTable)
        End Sub
    End Class
End Class
