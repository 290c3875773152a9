Public Class FrmImportarCSV
    ''' <summary>Opens the workbook in the box: the last one the bulk change exported.</summary>
    Private Sub btAbrir_Click(sender As Object, e As EventArgs) Handles btAbrir.Click
        Process.Start(txtCaminhoArquivoExcel.Text)
    End Sub
End Class
