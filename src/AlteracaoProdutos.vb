' Declares the fields of a Windows Forms form: one public string field, a constructor, and the
' controls it holds as Friend WithEvents fields. These include combo boxes, text boxes, check
' boxes, radio buttons, group boxes, labels, an image list and three buttons. The constructor runs
' the base Form constructor and then InitializeComponent, and each control field stays Nothing
' until something assigns it. Imports System.Data.SqlClient brings the SQL Server client types
' into scope for the whole file.
Imports System.Data.SqlClient

Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A public String with no initializer, so it reads as Nothing until other code assigns it. Any
    ''' code holding a reference to the form can read or set it.
    ''' </summary>
    Public ws_filtrados As String

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' In Visual Basic, MyBase.New has to be the first statement of a constructor, so
        ' InitializeComponent can only run after it.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses. Assigning a
    ''' different control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents txtMarca As System.Windows.Forms.ComboBox
    Friend WithEvents txtLinha As System.Windows.Forms.ComboBox
    Friend WithEvents txtSetor As System.Windows.Forms.ComboBox
    Friend WithEvents txtReferencia1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The accented name must be spelled exactly this way wherever the control is referenced.
    ''' </summary>
    Friend WithEvents CheckPorCódigo As System.Windows.Forms.RadioButton
    Friend WithEvents CheckPorReferencia As System.Windows.Forms.RadioButton
    Friend WithEvents txtReferencia2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCodigo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCodigo1 As System.Windows.Forms.TextBox
    Friend WithEvents btSair As System.Windows.Forms.Button
    Friend WithEvents btProcessar As System.Windows.Forms.Button
    Friend WithEvents btLimpar As System.Windows.Forms.Button
    Friend WithEvents TxtQtdeAtacado As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrecoAtacado As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are CheckBox controls, so each one can be ticked on its own. The Check-prefixed fields
    ''' at 33, 34, 52 and 53 are RadioButtons instead.
    ''' </summary>
    Friend WithEvents CheckQteAtacado As System.Windows.Forms.CheckBox
    Friend WithEvents ChkPrecoAtacado As System.Windows.Forms.CheckBox
    Friend WithEvents txtPrecoPromocao As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecoTabela As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecoAVista As System.Windows.Forms.TextBox
    Friend WithEvents txtCustoMedio As System.Windows.Forms.TextBox
    Friend WithEvents CheckPrecoPromocao As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPrecoAVista As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCustoMedio As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPorPercentual As System.Windows.Forms.RadioButton
    Friend WithEvents CheckPorValor As System.Windows.Forms.RadioButton
    Friend WithEvents CheckPrecoTabela As System.Windows.Forms.CheckBox
    Friend WithEvents txtSitTrib As System.Windows.Forms.TextBox
    Friend WithEvents txtEstoqueMinimo As System.Windows.Forms.TextBox
    Friend WithEvents txtICMS As System.Windows.Forms.TextBox
    Friend WithEvents txtClassFiscalNfe As System.Windows.Forms.TextBox
    Friend WithEvents CheckSitTrib As System.Windows.Forms.CheckBox
    Friend WithEvents CheckClassFiscalNfe As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox despite the txt prefix. txtClassFiscal and txtMoeda are ComboBox controls too.
    ''' </summary>
    Friend WithEvents txtUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents CheckEstoqueMinimo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckClassFiscal As System.Windows.Forms.CheckBox
    Friend WithEvents CheckICMS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMoeda As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUnidade As System.Windows.Forms.CheckBox

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
