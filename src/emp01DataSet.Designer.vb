Partial Public Class emp01DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class movimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of movimentoRow)
        
        Private columnCodPro As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnlançamento As Global.System.Data.DataColumn
        
        Private columnreferência As Global.System.Data.DataColumn
        
        Private columntipo As Global.System.Data.DataColumn
        
        Private columnCliFor As Global.System.Data.DataColumn
        
        Private columnNumDoc As Global.System.Data.DataColumn
        
        Private columnqte As Global.System.Data.DataColumn
        
        Private columnCusto As Global.System.Data.DataColumn
        
        Private columnValUnitário As Global.System.Data.DataColumn
        
        Private columndesconto As Global.System.Data.DataColumn
        
        Private columnacrescimo As Global.System.Data.DataColumn
        
        Private columnatualizado As Global.System.Data.DataColumn
        
        Private columnvendedor As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnqteAnterior As Global.System.Data.DataColumn
        
        Private columncliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodPro = MyBase.Columns("CodPro")
            Me.columnData = MyBase.Columns("Data")
            Me.columnlançamento = MyBase.Columns("lançamento")
            Me.columnreferência = MyBase.Columns("referência")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnCliFor = MyBase.Columns("CliFor")
            Me.columnNumDoc = MyBase.Columns("NumDoc")
            Me.columnqte = MyBase.Columns("qte")
            Me.columnCusto = MyBase.Columns("Custo")
            Me.columnValUnitário = MyBase.Columns("ValUnitário")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columnacrescimo = MyBase.Columns("acrescimo")
            Me.columnatualizado = MyBase.Columns("atualizado")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnqteAnterior = MyBase.Columns("qteAnterior")
            Me.columncliente = MyBase.Columns("cliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodPro = New Global.System.Data.DataColumn("CodPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPro)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnlançamento = New Global.System.Data.DataColumn("lançamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlançamento)
            Me.columnreferência = New Global.System.Data.DataColumn("referência", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferência)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnCliFor = New Global.System.Data.DataColumn("CliFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliFor)
            Me.columnNumDoc = New Global.System.Data.DataColumn("NumDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDoc)
            Me.columnqte = New Global.System.Data.DataColumn("qte", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte)
            Me.columnCusto = New Global.System.Data.DataColumn("Custo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusto)
            Me.columnValUnitário = New Global.System.Data.DataColumn("ValUnitário", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValUnitário)
            Me.columndesconto = New Global.System.Data.DataColumn("desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto)
            Me.columnacrescimo = New Global.System.Data.DataColumn("acrescimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacrescimo)
            Me.columnatualizado = New Global.System.Data.DataColumn("atualizado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatualizado)
            Me.columnvendedor = New Global.System.Data.DataColumn("vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnqteAnterior = New Global.System.Data.DataColumn("qteAnterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqteAnterior)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columnCodPro.MaxLength = 6
            Me.columnlançamento.AutoIncrement = true
            Me.columnlançamento.AutoIncrementSeed = -1
            Me.columnlançamento.AutoIncrementStep = -1
            Me.columnreferência.MaxLength = 50
            Me.columntipo.MaxLength = 1
            Me.columnNumDoc.MaxLength = 50
            Me.columnatualizado.MaxLength = 1
            Me.columncliente.MaxLength = 65
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewmovimentoRow() As movimentoRow
            Return CType(Me.NewRow,movimentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New movimentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(movimentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.movimentoRowChangedEvent) Is Nothing) Then
                RaiseEvent movimentoRowChanged(Me, New movimentoRowChangeEvent(CType(e.Row,movimentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.movimentoRowChangingEvent) Is Nothing) Then
                RaiseEvent movimentoRowChanging(Me, New movimentoRowChangeEvent(CType(e.Row,movimentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.movimentoRowDeletedEvent) Is Nothing) Then
                RaiseEvent movimentoRowDeleted(Me, New movimentoRowChangeEvent(CType(e.Row,movimentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.movimentoRowDeletingEvent) Is Nothing) Then
                RaiseEvent movimentoRowDeleting(Me, New movimentoRowChangeEvent(CType(e.Row,movimentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemovemovimentoRow(ByVal row As movimentoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As emp01DataSet = New emp01DataSet()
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
            attribute2.FixedValue = "movimentoDataTable"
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
    Partial Public Class ProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProdutosRow)
        
        Private columnestoque_codigo As Global.System.Data.DataColumn
        
        Private columnestoque_referência As Global.System.Data.DataColumn
        
        Private columnestoque_descrição As Global.System.Data.DataColumn
        
        Private columnestoque_descrição2 As Global.System.Data.DataColumn
        
        Private columnestoque_DescrReduzida As Global.System.Data.DataColumn
        
        Private columnestoque_CodBarras As Global.System.Data.DataColumn
        
        Private columnEstoque_Anterior As Global.System.Data.DataColumn
        
        Private columnEntradas As Global.System.Data.DataColumn
        
        Private columnSaídas As Global.System.Data.DataColumn
        
        Private columnestoque_reserva As Global.System.Data.DataColumn
        
        Private columnestoque_minimo As Global.System.Data.DataColumn
        
        Private columnestoque_pedido As Global.System.Data.DataColumn
        
        Private columnestoque_custoMédio As Global.System.Data.DataColumn
        
        Private columnestoque_CustoReposição As Global.System.Data.DataColumn
        
        Private columnestoque_avista As Global.System.Data.DataColumn
        
        Private columnestoque_tabela As Global.System.Data.DataColumn
        
        Private columnestoque_promocao As Global.System.Data.DataColumn
        
        Private columnestoque_desconto As Global.System.Data.DataColumn
        
        Private columnestoque_clafiscal As Global.System.Data.DataColumn
        
        Private columnestoque_pesoliq As Global.System.Data.DataColumn
        
        Private columnestoque_pesobru As Global.System.Data.DataColumn
        
        Private columnestoque_unidade As Global.System.Data.DataColumn
        
        Private columnestoque_codfor As Global.System.Data.DataColumn
        
        Private columnestoque_ultdata As Global.System.Data.DataColumn
        
        Private columnestoque_ultqte As Global.System.Data.DataColumn
        
        Private columnestoque_ultcusto As Global.System.Data.DataColumn
        
        Private columnestoque_ultprazo As Global.System.Data.DataColumn
        
        Private columnestoque_linha As Global.System.Data.DataColumn
        
        Private columnestoque_setor As Global.System.Data.DataColumn
        
        Private columnestoque_figura As Global.System.Data.DataColumn
        
        Private columnestoque_memo As Global.System.Data.DataColumn
        
        Private columnestoque_icms As Global.System.Data.DataColumn
        
        Private columnestoque_Cadastro As Global.System.Data.DataColumn
        
        Private columnestoque_UltVenda As Global.System.Data.DataColumn
        
        Private columnestoque_margem As Global.System.Data.DataColumn
        
        Private columnestoque_margem2 As Global.System.Data.DataColumn
        
        Private columnestoque_margem3 As Global.System.Data.DataColumn
        
        Private columnestoque_marca As Global.System.Data.DataColumn
        
        Private columnestoque_grade As Global.System.Data.DataColumn
        
        Private columnestoque_ativo As Global.System.Data.DataColumn
        
        Private columnMoeda As Global.System.Data.DataColumn
        
        Private columnestoque_local As Global.System.Data.DataColumn
        
        Private columnTipoProduto As Global.System.Data.DataColumn
        
        Private columnSitTributária As Global.System.Data.DataColumn
        
        Private columndecimais As Global.System.Data.DataColumn
        
        Private columncomissionar As Global.System.Data.DataColumn
        
        Private columnBaixaEstoque As Global.System.Data.DataColumn
        
        Private columnIcmsBaseCalc As Global.System.Data.DataColumn
        
        Private columnSubstTributária As Global.System.Data.DataColumn
        
        Private columnCodSubstTributária As Global.System.Data.DataColumn
        
        Private columnSubstMargem As Global.System.Data.DataColumn
        
        Private columnModalBCIcms As Global.System.Data.DataColumn
        
        Private columnModalBCIcmsSubst As Global.System.Data.DataColumn
        
        Private columnSitTribIpi As Global.System.Data.DataColumn
        
        Private columnCodEnquadIPi As Global.System.Data.DataColumn
        
        Private columnIcmsSubsTTrib As Global.System.Data.DataColumn
        
        Private columncfop As Global.System.Data.DataColumn
        
        Private columnNCM As Global.System.Data.DataColumn
        
        Private columnPercomissao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Produtos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_referênciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_referência
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_descriçãoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_descrição
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_descrição2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_descrição2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_DescrReduzidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_DescrReduzida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_CodBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_CodBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Estoque_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstoque_Anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SaídasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaídas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_reservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_reserva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_minimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_minimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_custoMédioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_custoMédio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_CustoReposiçãoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_CustoReposição
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_avistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_avista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_tabelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_tabela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_promocaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_promocao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_desconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_clafiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_clafiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_pesoliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_pesoliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_pesobruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_pesobru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_unidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_unidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_codforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_codfor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_ultdataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_ultdata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_ultqteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_ultqte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_ultcustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_ultcusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_ultprazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_ultprazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_linhaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_linha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_setorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_setor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_figuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_figura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_memoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_memo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_icmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_icms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_CadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_Cadastro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_UltVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_UltVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_margemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_margem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_margem2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_margem2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_margem3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_margem3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_gradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_grade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_ativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_ativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MoedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoeda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property estoque_localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestoque_local
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property TipoProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SitTributáriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSitTributária
            End Get
        End Property
        
    End Class
    
End Class
