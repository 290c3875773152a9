' Declares the fields of the CatalogoProdutos Windows Forms form, with no methods. It holds
' business-layer objects, each paired with a model object, for products, lines, sectors, brands
' and companies, plus string and flag fields for form state and the WithEvents control fields that
' the form's event handlers bind to. The Imports bring the product DAO, model, BLL and database
' namespaces, the sale and NFe entity namespaces, and the JSON, HTTP, OleDb and SqlClient types
' into scope for the code below. Every reference field starts as Nothing and the one Boolean
' starts as False, so each object must be assigned before its members are used. Public fields are
' reachable from any code holding the form and Friend ones from anywhere in the assembly, so any
' such code can change this state.
Imports Produtos.DAO
Imports Produtos.Model
Imports Produtos.BLL
Imports Produtos.BD
Imports PDV_Easy2.Venda
Imports Entidades.ModelNFe
Imports System.Web.Script.Serialization
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Net.Http.Formatting
Imports System.Data.OleDb
Imports System.Data.SqlClient


Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each BLL reference in this group (products, lines, sectors, brands) sits beside a Model
    ''' field of the matching entity. Both halves start as Nothing, so a call through the BLL field
    ''' or a read of a model property before assignment throws NullReferenceException.
    ''' </summary>
    Public oProdutos As BLL.Produtos
    ''' <summary>
    ''' Inside this class the simple name Produtos binds to this field before the imported Produtos
    ''' namespace, so code here that needs that namespace must reach it as Global.Produtos.
    ''' </summary>
    Public Produtos As Model.Produtos

    Public oLinhas As BLL.Linhas
    Public Linhas As Model.ModelLinha
    '
    Public oSetores As BLL.Setor
    Public Setores As Model.ModelSetor
    '
    Public oMarcas As BLL.Marca
    Public Marcas As Model.Marcas

    ''' <summary>
    ''' VB.NET applies As String to every name in the list, so ws_preçoKit and ws_opção2 are both
    ''' String fields, each starting as Nothing.
    ''' </summary>
    Public ws_preçoKit, ws_opção2 As String
    Public Atualizadas As String
    ''' <summary>
    ''' Like the other string fields here, Função starts as Nothing rather than as a string value,
    ''' so calling a method such as Trim or reading Length on it before it is set throws
    ''' NullReferenceException.
    ''' </summary>
    Public Função As String
    Public oEmpresas As BLL.Empresa

    ''' <summary>
    ''' Empresas and empresa are separate Model.Empresa fields. A value set through one is not
    ''' visible through the other.
    ''' </summary>
    Public Empresas As Model.Empresa
    ''' <summary>
    ''' Friend WithEvents lets handlers in this class attach through a Handles clause. When one of
    ''' these fields is assigned a different control, VB detaches those handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtAliqIBS As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' combo_IBS_CST is declared as a TextBox, so it takes free typed text and has no Items list or
    ''' SelectedIndex; code reading it must use Text.
    ''' </summary>
    Friend WithEvents combo_IBS_CST As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtCBenef As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Public EmpresaRemetente As String
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ToolBarButton raises no Click of its own. A press on any button raises
    ''' ToolBar1.ButtonClick, whose ToolBarButtonClickEventArgs.Button holds the pressed button, so
    ''' handlers tell the buttons apart by comparing it with fields such as UltimoRegistro or
    ''' LimparProdutos.
    ''' </summary>
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    ''' <summary>
    ''' A ToolBar shows button images from the ImageList set in its ImageList property, and each
    ''' button picks one through its ImageIndex. If ImageList1 is that list, reordering its images
    ''' changes the picture of every button whose index points into it.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' As ToolBarButton components these fields expose only component events such as Disposed, so
    ''' WithEvents on them binds no click handling.
    ''' </summary>
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton12 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton13 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents UltimoRegistro As System.Windows.Forms.ToolBarButton
    Friend WithEvents PrimeiroRegistro1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents LimparProdutos As System.Windows.Forms.ToolBarButton
    Friend WithEvents comboEmpresas As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' textbox1 is declared as a Label, so it only displays text and the user cannot type into it.
    ''' </summary>
    Friend WithEvents textbox1 As System.Windows.Forms.Label
    Friend WithEvents txtReduzida As System.Windows.Forms.TextBox
    Friend WithEvents limpa As System.Windows.Forms.ToolBarButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Tributo As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TributoST As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtLucroIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtSubstTributaria As System.Windows.Forms.TextBox
    Friend WithEvents TxtBaseCalculo As System.Windows.Forms.TextBox
    Friend WithEvents txtICMS As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ToolBarButton15 As System.Windows.Forms.ToolBarButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSitTributaria As System.Windows.Forms.TextBox
    Friend WithEvents TxtCfop As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite their txt prefix, txtOrigem, txtSit2 and txtECF are ComboBox fields. Their value
    ''' comes from Text, SelectedItem or SelectedIndex, and SelectedIndex is -1 when nothing is
    ''' selected.
    ''' </summary>
    Friend WithEvents txtOrigem As System.Windows.Forms.ComboBox
    Friend WithEvents txtSit2 As System.Windows.Forms.ComboBox
    Friend WithEvents BtServiços As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Kardex, TabNotas, Pedidos, Kit and MatPrima are TabPage fields, each declared next to a
    ''' DataGridView field. A TabPage shows nothing until it is added to a TabControl's TabPages
    ''' collection.
    ''' </summary>
    Friend WithEvents Kardex As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewKardex As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' One ToolTip serves any number of controls, because SetToolTip records a separate text for
    ''' each control passed to it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Procurar2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Copiar As System.Windows.Forms.Button
    Friend WithEvents ValidaNcm As System.Windows.Forms.Button
    Friend WithEvents TxtCodSubstTrib As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtECF As System.Windows.Forms.ComboBox
    Friend WithEvents txtCest As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblNcm is a TextBox, not a Label, so unless ReadOnly is set the user can edit the text it
    ''' shows.
    ''' </summary>
    Friend WithEvents lblNcm As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Of BotãoServiços, Serviços and BtServiços only Serviços is created and put on the toolbar;
    ''' the other two stay Nothing.
    ''' </summary>
    Friend WithEvents BotãoServiços As System.Windows.Forms.ToolBarButton
    Friend WithEvents Serviços As System.Windows.Forms.ToolBarButton
    Friend WithEvents TabNotas As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewNotas As System.Windows.Forms.DataGridView
    Friend WithEvents TxtCombustível As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents CheckSubstTrib As System.Windows.Forms.CheckBox
    Friend WithEvents Configurações As System.Windows.Forms.ToolBarButton
    Friend WithEvents TxtCubagem As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ComboTipoValidade As System.Windows.Forms.ComboBox
    Friend WithEvents TxtTempoReposição As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TxtDiasValidade As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Pedidos As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewPedidos As System.Windows.Forms.DataGridView
    Friend WithEvents Kit As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewKit As System.Windows.Forms.DataGridView
    Friend WithEvents SomaKit As System.Windows.Forms.Label
    Friend WithEvents MatPrima As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewMatPrima As System.Windows.Forms.DataGridView
    Friend WithEvents Inventário As System.Windows.Forms.ToolBarButton
    Friend WithEvents txtComprar As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TxtDescANP As System.Windows.Forms.TextBox
    Friend WithEvents TxtComprimento As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TxtLargura As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TxtAltura As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtDescMaximo As System.Windows.Forms.TextBox
    Friend WithEvents LbltxtDesctoMaximo As System.Windows.Forms.Label
    Friend WithEvents Etiquetas As System.Windows.Forms.ToolBarButton
    Friend WithEvents txtPedidos As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' Private, so only this class reaches it. A Container disposes every component added to it
    ''' when it is disposed itself, which covers non-control components such as a ToolTip or
    ''' ImageList created with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Oempresa, oEmpresas and oListaDeEmpresas are three separate BLL.Empresa references. Each is
    ''' Nothing until assigned, and setting one leaves the others unchanged.
    ''' </summary>
    Public Oempresa As BLL.Empresa
    ''' <summary>
    ''' VB names ignore case, so inside this class the simple name Empresa binds to this field, and
    ''' the type has to be written qualified as Model.Empresa or BLL.Empresa.
    ''' </summary>
    Public empresa As Model.Empresa
    Public oListaDeEmpresas As BLL.Empresa
    ''' <summary>
    ''' Declared but not created: the list stays Nothing until one is assigned, so a For Each or a
    ''' Count over it before that throws NullReferenceException.
    ''' </summary>
    Public ListaDeEmpresas As List(Of Model.Empresa)
    ''' <summary>
    ''' A Boolean field, False from construction until code sets it; unlike the reference fields it
    ''' can never be Nothing.
    ''' </summary>
    Public LeuProduto As Boolean
    ''' <summary>
    ''' Nothing until set, like EmpresaRemetente. Concatenating it with &amp; treats Nothing as an
    ''' empty string, but calling a method on it throws NullReferenceException.
    ''' </summary>
    Public NomeDaFilial As String

End Class
