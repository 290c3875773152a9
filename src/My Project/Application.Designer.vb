Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Produtos.CatalogoProdutos
        End Sub
    End Class
End Namespace
