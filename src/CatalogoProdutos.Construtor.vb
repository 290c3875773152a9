Imports System.Data.SqlClient
Imports System.Net.Mail

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The product and company business objects are created after InitializeComponent has built
        ' the controls.
        oProdutos = New BLL.Produtos
        oEmpresas = New BLL.Empresa
    End Sub

#End Region

End Class
