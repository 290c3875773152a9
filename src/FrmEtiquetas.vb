''' <summary>
''' Prints one product label from the values on the CatalogoProdutos form. The field initializers
''' copy the description, code, price and barcode text once, when this form is created, so later
''' edits on the catalog are not reflected. The Load handler sets a borderless 11 x 4 inch page, and
''' both the preview and the print button render through the PrintPage handler.
''' </summary>
Public Class FrmEtiquetas
    Private descricao As String = CatalogoProdutos.txtDescricao.Text.Trim
    Private codigo As String = CatalogoProdutos.txtCodigo.Text.Trim
    Private preco As String = CatalogoProdutos.txtTabela.Text
    Private CodBarras As String = CatalogoProdutos.txtCodBarras.Text

    Private Sub FrmEtiquetas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Define o tamanho do papel da etiqueta (em centésimos de polegada)
        Dim tamanho = New System.Drawing.Printing.PaperSize("Etiqueta", 1100, 400)
        PrintDocument1.DefaultPageSettings.PaperSize = tamanho
        PrintDocument1.DefaultPageSettings.Margins = New Drawing.Printing.Margins(0, 0, 0, 0) ' Sem margens
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        PrintDocument1.PrintController = New Drawing.Printing.StandardPrintController ' Mono's preview leaves its own PreviewPrintController on the document
        PrintDocument1.Print()
    End Sub


    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics

        Dim fonte1 As New Font("Arial", 11, FontStyle.Bold)
        Dim fonte2 As New Font("Arial", 9)

        ' Positions are in hundredths of an inch, so the lines of text sit 0.3 inch apart.
        g.DrawString(descricao, fonte1, Brushes.Black, 10, 10)
        g.DrawString("COD: " & codigo, fonte2, Brushes.Black, 10, 40)
        g.DrawString("R$ " & preco, fonte1, Brushes.Black, 10, 70)
        ' The empty box is 3.5 x 0.6 inches, and the barcode text goes just beneath it at y 165.
        g.DrawRectangle(Pens.Black, 10, 100, 350, 60)

        g.DrawString(CodBarras, fonte2, Brushes.Black, 120, 165)
        ' New fonts are created on every PrintPage call, so they are disposed here each time.
        fonte1.Dispose()
        fonte2.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MyBase.Dispose()
        Close()
    End Sub
End Class
