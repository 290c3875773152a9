Imports System.Data.SqlClient
Imports System.Net.Mail

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
