Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Net.Http.Formatting

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form
End Class
