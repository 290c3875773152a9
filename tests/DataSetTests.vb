''' <summary>
''' Builds rows of a typed emp01DataSet in memory to check its movimento–Produtos relation. A
''' product added with a parent movimento row takes its key from that row and is listed under it. A
''' product added with no parent has none, and the primary-key lookup still finds it. Reading an
''' unset column through a typed property throws StrongTypingException.
''' </summary>
Public Class DataSetTests
    <Fact>
    Public Sub ProdutosEMovimentoPelaRelacao()
        Dim ds As New emp01DataSet()
        Dim m = ds.movimento.AddmovimentoRow("000001", Today, "NF 1", "E", 1, "1", 2, 0, 0, 0, 0, "N", 7, Now, 0, Nothing)
        ' The first argument is the parent movimento row, and it fills estoque_codigo with 000001.
        Dim p1 = ds.Produtos.AddProdutosRow(m, Nothing, "Caneta", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim p2 = CType(ds.Produtos.NewRow, emp01DataSet.ProdutosRow)
        p2.estoque_codigo = "000002"
        ds.Produtos.AddProdutosRow(p2)
        Assert.Equal("000001", p1.estoque_codigo)
        Assert.Equal(New emp01DataSet.ProdutosRow() {p1}, m.GetProdutosRows())
        Assert.Same(m, p1.movimentoRow)
        Assert.Null(p2.movimentoRow)
        Assert.Same(p2, ds.Produtos.FindByestoque_codigo("000002"))
        Assert.Throws(Of StrongTypingException)(Function() m.cliente)
        Assert.Throws(Of StrongTypingException)(Function() p1.estoque_referência)
    End Sub
End Class
