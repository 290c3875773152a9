Partial Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CatalogoProdutos))
        Me.txtPeso = New System.Windows.Forms.TextBox()
        Me.Salvar = New System.Windows.Forms.ToolBarButton()
        Me.txtSaidas = New System.Windows.Forms.TextBox()
        Me.RegistroAnterior = New System.Windows.Forms.ToolBarButton()
        Me.Custos = New System.Windows.Forms.ToolBarButton()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.txtSaldoAnterior = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtFigura = New System.Windows.Forms.TextBox()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.txtLocalizacao = New System.Windows.Forms.ComboBox()
        Me.txtMarca = New System.Windows.Forms.ComboBox()
        Me.txtObservacoes = New System.Windows.Forms.TextBox()
        Me.txtTipo = New System.Windows.Forms.ComboBox()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.txtBaixarEstoque = New System.Windows.Forms.TextBox()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.txtSaldoAtual = New System.Windows.Forms.TextBox()
        Me.txtReserva = New System.Windows.Forms.TextBox()
        Me.txtMoeda = New System.Windows.Forms.ComboBox()
        Me.txtUltimaVenda = New System.Windows.Forms.TextBox()
        Me.txtEntradas = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ProximoRegistro = New System.Windows.Forms.ToolBarButton()
        Me.Pesquisar = New System.Windows.Forms.ToolBarButton()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtClassFiscal = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Impostos = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtCSTIPI = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtCstCofins = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtCstPis = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblNcm = New System.Windows.Forms.TextBox()
        Me.txtCest = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ValidaNcm = New System.Windows.Forms.Button()
        Me.txtNCM = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.combo_IBS_CST = New System.Windows.Forms.TextBox()
        Me.txtAliqCBS = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.txtAliqIBS = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txt_IBS_cClassTrib = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtICMSCompra = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.CheckSubstTrib = New System.Windows.Forms.CheckBox()
        Me.TxtCodSubstTrib = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSitTributaria = New System.Windows.Forms.TextBox()
        Me.TxtCfop = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtOrigem = New System.Windows.Forms.ComboBox()
        Me.txtSit2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tributo = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TributoST = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtECF = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtLucroIVA = New System.Windows.Forms.TextBox()
        Me.txtSubstTributaria = New System.Windows.Forms.TextBox()
        Me.TxtBaseCalculo = New System.Windows.Forms.TextBox()
        Me.txtICMS = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Compras = New System.Windows.Forms.TabPage()
        Me.DataGridViewCompras = New System.Windows.Forms.DataGridView()
        Me.Reserva = New System.Windows.Forms.TabPage()
        Me.DataGridViewReserva = New System.Windows.Forms.DataGridView()
        Me.Ajustes = New System.Windows.Forms.TabPage()
        Me.DataGridViewAjuste = New System.Windows.Forms.DataGridView()
        Me.Vendas = New System.Windows.Forms.TabPage()
        Me.DataGridViewMovimento = New System.Windows.Forms.DataGridView()
        Me.Cadastro = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.CheckKit = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.txtCatalogo = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.CheckGrade = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtBarrasCaixaQtde = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtBarrasCaixa = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TxtComprimento = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TxtLargura = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TxtAltura = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TxtDescANP = New System.Windows.Forms.TextBox()
        Me.ComboTipoValidade = New System.Windows.Forms.ComboBox()
        Me.TxtTempoReposição = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TxtDiasValidade = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TxtCubagem = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TxtCombustível = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.CheckNãoComissionar = New System.Windows.Forms.CheckBox()
        Me.CheckAtivo = New System.Windows.Forms.CheckBox()
        Me.txtSetor = New System.Windows.Forms.ComboBox()
        Me.txtLinha = New System.Windows.Forms.ComboBox()
        Me.txtComissao = New System.Windows.Forms.TextBox()
        Me.txtPacote = New System.Windows.Forms.TextBox()
        Me.txtUnidade = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Estoque = New System.Windows.Forms.TabPage()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ComboDespesa = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ComboCCusto = New System.Windows.Forms.ComboBox()
        Me.TxtPedCompra = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtValidade = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtComposição = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtTamanho = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txtCor = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtDisponível = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtGalpão = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtPedidos = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtComprar = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtMargemPreçoSite = New System.Windows.Forms.TextBox()
        Me.txtPreçoSite = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txtÚltimoCusto = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtCustoCompra = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtDescMaximo = New System.Windows.Forms.TextBox()
        Me.LbltxtDesctoMaximo = New System.Windows.Forms.Label()
        Me.txtMargemTabela = New System.Windows.Forms.TextBox()
        Me.txtMargemAVista = New System.Windows.Forms.TextBox()
        Me.txtAtacado = New System.Windows.Forms.TextBox()
        Me.txtPromocao = New System.Windows.Forms.TextBox()
        Me.txtTabela = New System.Windows.Forms.TextBox()
        Me.txtAVista = New System.Windows.Forms.TextBox()
        Me.txtCustoMedio = New System.Windows.Forms.TextBox()
        Me.txtMargemPromocao = New System.Windows.Forms.TextBox()
        Me.txtQteMin = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtCadastro = New System.Windows.Forms.TextBox()
        Me.txtMinimo = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DataValidade = New System.Windows.Forms.ToolBarButton()
        Me.UltimoRegistro = New System.Windows.Forms.ToolBarButton()
        Me.Novo = New System.Windows.Forms.ToolBarButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.VizualizarProdutos = New System.Windows.Forms.ToolBarButton()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton15 = New System.Windows.Forms.ToolBarButton()
        Me.Excluir1 = New System.Windows.Forms.ToolBarButton()
        Me.Relatórios = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.PrimeiroRegistro1 = New System.Windows.Forms.ToolBarButton()
        Me.Serviços = New System.Windows.Forms.ToolBarButton()
        Me.Configurações = New System.Windows.Forms.ToolBarButton()
        Me.Inventário = New System.Windows.Forms.ToolBarButton()
        Me.Etiquetas = New System.Windows.Forms.ToolBarButton()
        Me.Transferencia = New System.Windows.Forms.ToolBarButton()
        Me.EstoqueMinimo = New System.Windows.Forms.ToolBarButton()
        Me.Sair = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Entradas = New System.Windows.Forms.TabPage()
        Me.DataGridViewEntradas = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Excluir = New System.Windows.Forms.ToolBarButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Kardex = New System.Windows.Forms.TabPage()
        Me.DataGridViewKardex = New System.Windows.Forms.DataGridView()
        Me.TabNotas = New System.Windows.Forms.TabPage()
        Me.DataGridViewNotas = New System.Windows.Forms.DataGridView()
        Me.Pedidos = New System.Windows.Forms.TabPage()
        Me.DataGridViewPedidos = New System.Windows.Forms.DataGridView()
        Me.Kit = New System.Windows.Forms.TabPage()
        Me.SomaKit = New System.Windows.Forms.Label()
        Me.DataGridViewKit = New System.Windows.Forms.DataGridView()
        Me.MatPrima = New System.Windows.Forms.TabPage()
        Me.DataGridViewMatPrima = New System.Windows.Forms.DataGridView()
        Me.Grade = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridViewGrade = New System.Windows.Forms.DataGridView()
        Me.PrimeiroRegistro = New System.Windows.Forms.ToolBarButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtCódigoSite = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtSKU = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Copiar = New System.Windows.Forms.Button()
        Me.txtReduzida = New System.Windows.Forms.TextBox()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.txtCodBarras = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtComplemento = New System.Windows.Forms.TextBox()
        Me.txtDescricao = New System.Windows.Forms.TextBox()
        Me.txtCodigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.comboEmpresas = New System.Windows.Forms.ComboBox()
        Me.textbox1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LocalizarFigura = New System.Windows.Forms.Button()
        Me.btAtualizacoes = New System.Windows.Forms.Button()
        Me.btGraficos = New System.Windows.Forms.Button()
        Me.txtCBenef = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Impostos.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Compras.SuspendLayout()
        CType(Me.DataGridViewCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Reserva.SuspendLayout()
        CType(Me.DataGridViewReserva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ajustes.SuspendLayout()
        CType(Me.DataGridViewAjuste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vendas.SuspendLayout()
        CType(Me.DataGridViewMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cadastro.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Estoque.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Entradas.SuspendLayout()
        CType(Me.DataGridViewEntradas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Kardex.SuspendLayout()
        CType(Me.DataGridViewKardex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNotas.SuspendLayout()
        CType(Me.DataGridViewNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pedidos.SuspendLayout()
        CType(Me.DataGridViewPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Kit.SuspendLayout()
        CType(Me.DataGridViewKit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MatPrima.SuspendLayout()
        CType(Me.DataGridViewMatPrima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grade.SuspendLayout()
        CType(Me.DataGridViewGrade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPeso
        '
        Me.txtPeso.Location = New System.Drawing.Point(69, 35)
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.Size = New System.Drawing.Size(120, 20)
        Me.txtPeso.TabIndex = 1
        Me.txtPeso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Salvar
        '
        Me.Salvar.ImageIndex = 36
        Me.Salvar.Name = "Salvar"
        Me.Salvar.Tag = "Salvar"
        Me.Salvar.ToolTipText = "Salvar Dados do produto"
        '
        'txtSaidas
        '
        Me.txtSaidas.Location = New System.Drawing.Point(73, 51)
        Me.txtSaidas.Name = "txtSaidas"
        Me.txtSaidas.Size = New System.Drawing.Size(116, 20)
        Me.txtSaidas.TabIndex = 2
        Me.txtSaidas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegistroAnterior
        '
        Me.RegistroAnterior.ImageIndex = 11
        Me.RegistroAnterior.Name = "RegistroAnterior"
        Me.RegistroAnterior.Tag = "RegistroAnterior"
        Me.RegistroAnterior.ToolTipText = "Produto Anterior"
        '
        'Custos
        '
        Me.Custos.ImageIndex = 35
        Me.Custos.Name = "Custos"
        Me.Custos.Tag = "Custos"
        Me.Custos.ToolTipText = "Cálculo de Custos"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownWidth = 176
        Me.ComboBox3.Location = New System.Drawing.Point(272, 41)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox3.TabIndex = 18
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownWidth = 176
        Me.ComboBox2.Location = New System.Drawing.Point(272, 15)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox2.TabIndex = 17
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownWidth = 91
        Me.ComboBox1.Location = New System.Drawing.Point(72, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownWidth = 176
        Me.ComboBox7.Location = New System.Drawing.Point(272, 139)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox7.TabIndex = 22
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownWidth = 176
        Me.ComboBox6.Location = New System.Drawing.Point(272, 66)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox6.TabIndex = 21
        '
        'txtSaldoAnterior
        '
        Me.txtSaldoAnterior.Location = New System.Drawing.Point(73, 7)
        Me.txtSaldoAnterior.Name = "txtSaldoAnterior"
        Me.txtSaldoAnterior.Size = New System.Drawing.Size(116, 20)
        Me.txtSaldoAnterior.TabIndex = 0
        Me.txtSaldoAnterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(195, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 16)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "Última Venda"
        '
        'Label41
        '
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(195, 163)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(98, 32)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "Baixar Estoque        em Conjunto:"
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(195, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 16)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "Cadastro"
        '
        'txtFigura
        '
        Me.txtFigura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFigura.Location = New System.Drawing.Point(746, 323)
        Me.txtFigura.MaxLength = 100
        Me.txtFigura.Name = "txtFigura"
        Me.txtFigura.Size = New System.Drawing.Size(232, 20)
        Me.txtFigura.TabIndex = 13
        '
        'LinkLabel24
        '
        Me.LinkLabel24.Location = New System.Drawing.Point(240, 122)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(33, 23)
        Me.LinkLabel24.TabIndex = 15
        Me.LinkLabel24.TabStop = True
        '
        'LinkLabel25
        '
        Me.LinkLabel25.Location = New System.Drawing.Point(230, 146)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel25.TabIndex = 16
        Me.LinkLabel25.TabStop = True
        '
        'LinkLabel22
        '
        Me.LinkLabel22.Location = New System.Drawing.Point(231, 74)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel22.TabIndex = 13
        Me.LinkLabel22.TabStop = True
        '
        'LinkLabel23
        '
        Me.LinkLabel23.Location = New System.Drawing.Point(206, 98)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(64, 23)
        Me.LinkLabel23.TabIndex = 14
        Me.LinkLabel23.TabStop = True
        '
        'LinkLabel20
        '
        Me.LinkLabel20.Location = New System.Drawing.Point(237, 23)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(32, 23)
        Me.LinkLabel20.TabIndex = 11
        Me.LinkLabel20.TabStop = True
        '
        'LinkLabel21
        '
        Me.LinkLabel21.Location = New System.Drawing.Point(237, 49)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(32, 23)
        Me.LinkLabel21.TabIndex = 12
        Me.LinkLabel21.TabStop = True
        '
        'txtLocalizacao
        '
        Me.txtLocalizacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLocalizacao.DropDownWidth = 156
        Me.txtLocalizacao.Location = New System.Drawing.Point(281, 88)
        Me.txtLocalizacao.Name = "txtLocalizacao"
        Me.txtLocalizacao.Size = New System.Drawing.Size(429, 21)
        Me.txtLocalizacao.Sorted = True
        Me.txtLocalizacao.TabIndex = 18
        '
        'txtMarca
        '
        Me.txtMarca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarca.DropDownWidth = 156
        Me.txtMarca.Location = New System.Drawing.Point(281, 64)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(429, 21)
        Me.txtMarca.Sorted = True
        Me.txtMarca.TabIndex = 17
        '
        'txtObservacoes
        '
        Me.txtObservacoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacoes.Location = New System.Drawing.Point(6, 449)
        Me.txtObservacoes.Multiline = True
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtObservacoes.Size = New System.Drawing.Size(974, 63)
        Me.txtObservacoes.TabIndex = 14
        Me.txtObservacoes.TabStop = False
        '
        'txtTipo
        '
        Me.txtTipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipo.DropDownWidth = 156
        Me.txtTipo.Location = New System.Drawing.Point(281, 112)
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(429, 21)
        Me.txtTipo.Sorted = True
        Me.txtTipo.TabIndex = 19
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Location = New System.Drawing.Point(0, 81)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(55, 16)
        Me.LinkLabel19.TabIndex = 4
        Me.LinkLabel19.TabStop = True
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Location = New System.Drawing.Point(0, 60)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(56, 23)
        Me.LinkLabel18.TabIndex = 3
        Me.LinkLabel18.TabStop = True
        '
        'txtBaixarEstoque
        '
        Me.txtBaixarEstoque.Location = New System.Drawing.Point(286, 160)
        Me.txtBaixarEstoque.Name = "txtBaixarEstoque"
        Me.txtBaixarEstoque.Size = New System.Drawing.Size(110, 20)
        Me.txtBaixarEstoque.TabIndex = 10
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Location = New System.Drawing.Point(4, 38)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(32, 23)
        Me.LinkLabel17.TabIndex = 2
        Me.LinkLabel17.TabStop = True
        '
        'txtSaldoAtual
        '
        Me.txtSaldoAtual.Location = New System.Drawing.Point(73, 73)
        Me.txtSaldoAtual.Name = "txtSaldoAtual"
        Me.txtSaldoAtual.Size = New System.Drawing.Size(116, 20)
        Me.txtSaldoAtual.TabIndex = 3
        Me.txtSaldoAtual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtReserva
        '
        Me.txtReserva.Location = New System.Drawing.Point(73, 95)
        Me.txtReserva.Name = "txtReserva"
        Me.txtReserva.Size = New System.Drawing.Size(116, 20)
        Me.txtReserva.TabIndex = 4
        Me.txtReserva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMoeda
        '
        Me.txtMoeda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoeda.DropDownWidth = 156
        Me.txtMoeda.Location = New System.Drawing.Point(281, 136)
        Me.txtMoeda.Name = "txtMoeda"
        Me.txtMoeda.Size = New System.Drawing.Size(429, 21)
        Me.txtMoeda.Sorted = True
        Me.txtMoeda.TabIndex = 20
        '
        'txtUltimaVenda
        '
        Me.txtUltimaVenda.Location = New System.Drawing.Point(286, 29)
        Me.txtUltimaVenda.Name = "txtUltimaVenda"
        Me.txtUltimaVenda.Size = New System.Drawing.Size(110, 20)
        Me.txtUltimaVenda.TabIndex = 8
        '
        'txtEntradas
        '
        Me.txtEntradas.Location = New System.Drawing.Point(73, 29)
        Me.txtEntradas.Name = "txtEntradas"
        Me.txtEntradas.Size = New System.Drawing.Size(116, 20)
        Me.txtEntradas.TabIndex = 1
        Me.txtEntradas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(813, 515)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "F10-"
        '
        'ProximoRegistro
        '
        Me.ProximoRegistro.ImageIndex = 10
        Me.ProximoRegistro.Name = "ProximoRegistro"
        Me.ProximoRegistro.Tag = "ProximoRegistro"
        Me.ProximoRegistro.ToolTipText = "Próximo Produto"
        '
        'Pesquisar
        '
        Me.Pesquisar.ImageIndex = 3
        Me.Pesquisar.Name = "Pesquisar"
        Me.Pesquisar.Tag = "Pesquisar"
        Me.Pesquisar.ToolTipText = "Pesquisar Produto"
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(207, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 11)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "N.C.M."
        '
        'Label58
        '
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(3, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(105, 18)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "Classif. Fiscal"
        '
        'txtClassFiscal
        '
        Me.txtClassFiscal.DropDownWidth = 108
        Me.txtClassFiscal.Enabled = False
        Me.txtClassFiscal.Location = New System.Drawing.Point(81, 11)
        Me.txtClassFiscal.Name = "txtClassFiscal"
        Me.txtClassFiscal.Size = New System.Drawing.Size(94, 21)
        Me.txtClassFiscal.TabIndex = 11
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownWidth = 176
        Me.ComboBox5.Location = New System.Drawing.Point(272, 114)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox5.TabIndex = 20
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownWidth = 176
        Me.ComboBox4.Location = New System.Drawing.Point(272, 90)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox4.TabIndex = 19
        '
        'Impostos
        '
        Me.Impostos.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Impostos.Controls.Add(Me.GroupBox3)
        Me.Impostos.Controls.Add(Me.GroupBox2)
        Me.Impostos.Location = New System.Drawing.Point(4, 22)
        Me.Impostos.Name = "Impostos"
        Me.Impostos.Size = New System.Drawing.Size(729, 264)
        Me.Impostos.TabIndex = 7
        Me.Impostos.Text = "Impostos"
        Me.Impostos.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtCBenef)
        Me.GroupBox3.Controls.Add(Me.Label100)
        Me.GroupBox3.Controls.Add(Me.txtCSTIPI)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.txtCstCofins)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.txtCstPis)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.lblNcm)
        Me.GroupBox3.Controls.Add(Me.txtCest)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.ValidaNcm)
        Me.GroupBox3.Controls.Add(Me.txtNCM)
        Me.GroupBox3.Controls.Add(Me.txtClassFiscal)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(7, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(590, 69)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "IPI"
        '
        'txtCSTIPI
        '
        Me.txtCSTIPI.Location = New System.Drawing.Point(339, 49)
        Me.txtCSTIPI.MaxLength = 2
        Me.txtCSTIPI.Name = "txtCSTIPI"
        Me.txtCSTIPI.Size = New System.Drawing.Size(54, 20)
        Me.txtCSTIPI.TabIndex = 25
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(287, 54)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(83, 12)
        Me.Label77.TabIndex = 24
        Me.Label77.Text = "CST IPI"
        '
        'txtCstCofins
        '
        Me.txtCstCofins.Location = New System.Drawing.Point(216, 49)
        Me.txtCstCofins.MaxLength = 2
        Me.txtCstCofins.Name = "txtCstCofins"
        Me.txtCstCofins.Size = New System.Drawing.Size(54, 20)
        Me.txtCstCofins.TabIndex = 23
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.Blue
        Me.Label76.Location = New System.Drawing.Point(141, 54)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(83, 12)
        Me.Label76.TabIndex = 22
        Me.Label76.Text = "CST COFINS"
        '
        'txtCstPis
        '
        Me.txtCstPis.Location = New System.Drawing.Point(81, 49)
        Me.txtCstPis.MaxLength = 2
        Me.txtCstPis.Name = "txtCstPis"
        Me.txtCstPis.Size = New System.Drawing.Size(54, 20)
        Me.txtCstPis.TabIndex = 21
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.Blue
        Me.Label75.Location = New System.Drawing.Point(6, 54)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(62, 12)
        Me.Label75.TabIndex = 20
        Me.Label75.Text = "CST PIS"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(544, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Button2, "Validar NCM")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(374, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 20)
        Me.Button1.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Button1, "Procurar NCM")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblNcm
        '
        Me.lblNcm.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNcm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblNcm.ForeColor = System.Drawing.Color.Red
        Me.lblNcm.Location = New System.Drawing.Point(5, 33)
        Me.lblNcm.MaxLength = 500
        Me.lblNcm.Name = "lblNcm"
        Me.lblNcm.Size = New System.Drawing.Size(564, 13)
        Me.lblNcm.TabIndex = 17
        Me.lblNcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCest
        '
        Me.txtCest.Location = New System.Drawing.Point(465, 11)
        Me.txtCest.MaxLength = 7
        Me.txtCest.Name = "txtCest"
        Me.txtCest.Size = New System.Drawing.Size(73, 20)
        Me.txtCest.TabIndex = 15
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(430, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 11)
        Me.Label61.TabIndex = 14
        Me.Label61.Text = "CEST"
        '
        'ValidaNcm
        '
        Me.ValidaNcm.Image = CType(resources.GetObject("ValidaNcm.Image"), System.Drawing.Image)
        Me.ValidaNcm.Location = New System.Drawing.Point(337, 10)
        Me.ValidaNcm.Name = "ValidaNcm"
        Me.ValidaNcm.Size = New System.Drawing.Size(31, 21)
        Me.ValidaNcm.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ValidaNcm, "Validar NCM")
        Me.ValidaNcm.UseVisualStyleBackColor = True
        '
        'txtNCM
        '
        Me.txtNCM.Location = New System.Drawing.Point(254, 11)
        Me.txtNCM.MaxLength = 8
        Me.txtNCM.Name = "txtNCM"
        Me.txtNCM.Size = New System.Drawing.Size(73, 20)
        Me.txtNCM.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.txtICMSCompra)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Controls.Add(Me.CheckSubstTrib)
        Me.GroupBox2.Controls.Add(Me.TxtCodSubstTrib)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.txtLucroIVA)
        Me.GroupBox2.Controls.Add(Me.txtSubstTributaria)
        Me.GroupBox2.Controls.Add(Me.TxtBaseCalculo)
        Me.GroupBox2.Controls.Add(Me.txtICMS)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(712, 181)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ICMS"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox8)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.combo_IBS_CST)
        Me.GroupBox10.Controls.Add(Me.txtAliqCBS)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.txtAliqIBS)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.txt_IBS_cClassTrib)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Location = New System.Drawing.Point(424, 11)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(282, 97)
        Me.GroupBox10.TabIndex = 115
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " IBS/CBS"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"000 - Tributação integral", "010 - Tributação com alíquotas uniformes", "011 - Tributação com alíquotas uniformes reduzidas em 60%", "012 - Tributação com alíquotas uniformes reduzidas em 30%", "200 - Alíquota reduzida", "210 - Redução de alíquota com redutor de base de cálculo", "220 - Alíquota fixa", "221 - Alíquota fixa proporcional", "222 - Redução de base de cálculo", "400 - Isenção", "410 - Imunidade e não incidência", "510 - Diferimento", "515 - Diferimento com redução de alíquota", "550 - Suspensão", "620 - Tributação monofásica", "800 - Transferência de crédito", "810 - Ajustes", "811 - Outros ajustes", "820 - Tributação em declaração de regime específico", "830 - Exclusão de base de cálculo"})
        Me.ComboBox8.Location = New System.Drawing.Point(119, 17)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox8.TabIndex = 124
        Me.ToolTip1.SetToolTip(Me.ComboBox8, "FF–> Substituição Tributária II–> Isenção ICMS NN–> Não incidência")
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(59, 21)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(14, 16)
        Me.Label99.TabIndex = 123
        Me.Label99.Text = "?"
        '
        'combo_IBS_CST
        '
        Me.combo_IBS_CST.Location = New System.Drawing.Point(80, 17)
        Me.combo_IBS_CST.MaxLength = 6
        Me.combo_IBS_CST.Name = "combo_IBS_CST"
        Me.combo_IBS_CST.Size = New System.Drawing.Size(33, 20)
        Me.combo_IBS_CST.TabIndex = 122
        '
        'txtAliqCBS
        '
        Me.txtAliqCBS.Location = New System.Drawing.Point(219, 67)
        Me.txtAliqCBS.MaxLength = 6
        Me.txtAliqCBS.Name = "txtAliqCBS"
        Me.txtAliqCBS.Size = New System.Drawing.Size(56, 20)
        Me.txtAliqCBS.TabIndex = 121
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(154, 74)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 13)
        Me.Label98.TabIndex = 120
        Me.Label98.Text = "Aliq CBS %"
        '
        'txtAliqIBS
        '
        Me.txtAliqIBS.Location = New System.Drawing.Point(80, 67)
        Me.txtAliqIBS.MaxLength = 6
        Me.txtAliqIBS.Name = "txtAliqIBS"
        Me.txtAliqIBS.Size = New System.Drawing.Size(63, 20)
        Me.txtAliqIBS.TabIndex = 119
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(5, 74)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(55, 13)
        Me.Label97.TabIndex = 118
        Me.Label97.Text = "Aliq IBS %"
        '
        'txt_IBS_cClassTrib
        '
        Me.txt_IBS_cClassTrib.Location = New System.Drawing.Point(80, 42)
        Me.txt_IBS_cClassTrib.MaxLength = 6
        Me.txt_IBS_cClassTrib.Name = "txt_IBS_cClassTrib"
        Me.txt_IBS_cClassTrib.Size = New System.Drawing.Size(63, 20)
        Me.txt_IBS_cClassTrib.TabIndex = 116
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(5, 49)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(56, 13)
        Me.Label96.TabIndex = 115
        Me.Label96.Text = "cClassTrib"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.Color.Blue
        Me.Label95.Location = New System.Drawing.Point(6, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(28, 13)
        Me.Label95.TabIndex = 113
        Me.Label95.Text = "CST"
        '
        'txtICMSCompra
        '
        Me.txtICMSCompra.Location = New System.Drawing.Point(107, 84)
        Me.txtICMSCompra.Name = "txtICMSCompra"
        Me.txtICMSCompra.Size = New System.Drawing.Size(52, 20)
        Me.txtICMSCompra.TabIndex = 114
        Me.txtICMSCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(3, 90)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(95, 13)
        Me.Label78.TabIndex = 113
        Me.Label78.Text = "ICMS Compra"
        '
        'CheckSubstTrib
        '
        Me.CheckSubstTrib.AutoSize = True
        Me.CheckSubstTrib.Location = New System.Drawing.Point(168, 91)
        Me.CheckSubstTrib.Name = "CheckSubstTrib"
        Me.CheckSubstTrib.Size = New System.Drawing.Size(114, 17)
        Me.CheckSubstTrib.TabIndex = 112
        Me.CheckSubstTrib.Text = "Sujeita Regime ST"
        Me.CheckSubstTrib.UseVisualStyleBackColor = True
        '
        'TxtCodSubstTrib
        '
        Me.TxtCodSubstTrib.Location = New System.Drawing.Point(107, 62)
        Me.TxtCodSubstTrib.Name = "TxtCodSubstTrib"
        Me.TxtCodSubstTrib.Size = New System.Drawing.Size(52, 20)
        Me.TxtCodSubstTrib.TabIndex = 111
        Me.TxtCodSubstTrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(3, 69)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 13)
        Me.Label57.TabIndex = 110
        Me.Label57.Text = "Código Subst Trib"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.txtSitTributaria)
        Me.GroupBox8.Controls.Add(Me.TxtCfop)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.txtOrigem)
        Me.GroupBox8.Controls.Add(Me.txtSit2)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(0, 111)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(579, 67)
        Me.GroupBox8.TabIndex = 109
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Situação Tributária"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(465, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "CFOP"
        Me.Label1.Visible = False
        '
        'txtSitTributaria
        '
        Me.txtSitTributaria.Enabled = False
        Me.txtSitTributaria.Location = New System.Drawing.Point(504, 16)
        Me.txtSitTributaria.Name = "txtSitTributaria"
        Me.txtSitTributaria.Size = New System.Drawing.Size(70, 20)
        Me.txtSitTributaria.TabIndex = 9
        Me.txtSitTributaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCfop
        '
        Me.TxtCfop.Location = New System.Drawing.Point(504, 40)
        Me.TxtCfop.Name = "TxtCfop"
        Me.TxtCfop.Size = New System.Drawing.Size(70, 20)
        Me.TxtCfop.TabIndex = 10
        Me.TxtCfop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtCfop.Visible = False
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(468, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 18)
        Me.Label60.TabIndex = 109
        Me.Label60.Text = "CST"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(1, 46)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 13)
        Me.Label54.TabIndex = 106
        Me.Label54.Text = "Tributação"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(2, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 13)
        Me.Label43.TabIndex = 105
        Me.Label43.Text = "Origem"
        '
        'txtOrigem
        '
        Me.txtOrigem.DropDownWidth = 272
        Me.txtOrigem.Location = New System.Drawing.Point(80, 17)
        Me.txtOrigem.Name = "txtOrigem"
        Me.txtOrigem.Size = New System.Drawing.Size(323, 21)
        Me.txtOrigem.TabIndex = 7
        '
        'txtSit2
        '
        Me.txtSit2.DropDownWidth = 121
        Me.txtSit2.Location = New System.Drawing.Point(80, 43)
        Me.txtSit2.Name = "txtSit2"
        Me.txtSit2.Size = New System.Drawing.Size(323, 21)
        Me.txtSit2.TabIndex = 8
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Tributo)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.TributoST)
        Me.GroupBox7.Location = New System.Drawing.Point(289, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(125, 57)
        Me.GroupBox7.TabIndex = 108
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " IBPT"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(6, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 111
        Me.Label18.Text = "Nacional"
        '
        'Tributo
        '
        Me.Tributo.Location = New System.Drawing.Point(61, 10)
        Me.Tributo.Name = "Tributo"
        Me.Tributo.Size = New System.Drawing.Size(59, 20)
        Me.Tributo.TabIndex = 5
        Me.Tributo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(6, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "Import."
        '
        'TributoST
        '
        Me.TributoST.Location = New System.Drawing.Point(61, 32)
        Me.TributoST.Name = "TributoST"
        Me.TributoST.Size = New System.Drawing.Size(59, 20)
        Me.TributoST.TabIndex = 6
        Me.TributoST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtECF)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Location = New System.Drawing.Point(165, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(117, 40)
        Me.GroupBox5.TabIndex = 103
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " ECF "
        '
        'txtECF
        '
        Me.txtECF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtECF.FormattingEnabled = True
        Me.txtECF.Location = New System.Drawing.Point(60, 11)
        Me.txtECF.Name = "txtECF"
        Me.txtECF.Size = New System.Drawing.Size(54, 21)
        Me.txtECF.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txtECF, "FF–> Substituição Tributária II–> Isenção ICMS NN–> Não incidência")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(6, 19)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 13)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "Aliquota:"
        '
        'txtLucroIVA
        '
        Me.txtLucroIVA.Location = New System.Drawing.Point(363, 87)
        Me.txtLucroIVA.Name = "txtLucroIVA"
        Me.txtLucroIVA.Size = New System.Drawing.Size(46, 20)
        Me.txtLucroIVA.TabIndex = 3
        Me.txtLucroIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubstTributaria
        '
        Me.txtSubstTributaria.Location = New System.Drawing.Point(363, 66)
        Me.txtSubstTributaria.Name = "txtSubstTributaria"
        Me.txtSubstTributaria.Size = New System.Drawing.Size(45, 20)
        Me.txtSubstTributaria.TabIndex = 2
        Me.txtSubstTributaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBaseCalculo
        '
        Me.TxtBaseCalculo.Location = New System.Drawing.Point(107, 40)
        Me.TxtBaseCalculo.Name = "TxtBaseCalculo"
        Me.TxtBaseCalculo.Size = New System.Drawing.Size(52, 20)
        Me.TxtBaseCalculo.TabIndex = 1
        Me.TxtBaseCalculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtICMS
        '
        Me.txtICMS.Location = New System.Drawing.Point(107, 17)
        Me.txtICMS.Name = "txtICMS"
        Me.txtICMS.Size = New System.Drawing.Size(52, 20)
        Me.txtICMS.TabIndex = 0
        Me.txtICMS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(3, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 14)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Percentual"
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(3, 44)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(105, 19)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "Base de Calculo%"
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(229, 71)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(138, 17)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "% Substituição Tributária"
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(286, 93)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 14)
        Me.Label56.TabIndex = 16
        Me.Label56.Text = "M.Lucro(IVA)%"
        '
        'Compras
        '
        Me.Compras.Controls.Add(Me.DataGridViewCompras)
        Me.Compras.Location = New System.Drawing.Point(4, 22)
        Me.Compras.Name = "Compras"
        Me.Compras.Size = New System.Drawing.Size(729, 264)
        Me.Compras.TabIndex = 5
        Me.Compras.Text = "Compras"
        Me.Compras.UseVisualStyleBackColor = True
        '
        'DataGridViewCompras
        '
        Me.DataGridViewCompras.AllowUserToAddRows = False
        Me.DataGridViewCompras.AllowUserToDeleteRows = False
        Me.DataGridViewCompras.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewCompras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCompras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCompras.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCompras.Name = "DataGridViewCompras"
        Me.DataGridViewCompras.ReadOnly = True
        Me.DataGridViewCompras.RowHeadersVisible = False
        Me.DataGridViewCompras.RowTemplate.Height = 30
        Me.DataGridViewCompras.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewCompras.TabIndex = 0
        '
        'Reserva
        '
        Me.Reserva.BackColor = System.Drawing.Color.White
        Me.Reserva.Controls.Add(Me.DataGridViewReserva)
        Me.Reserva.Location = New System.Drawing.Point(4, 22)
        Me.Reserva.Name = "Reserva"
        Me.Reserva.Size = New System.Drawing.Size(729, 264)
        Me.Reserva.TabIndex = 6
        Me.Reserva.Text = "Reserva"
        Me.Reserva.UseVisualStyleBackColor = True
        '
        'DataGridViewReserva
        '
        Me.DataGridViewReserva.AllowUserToAddRows = False
        Me.DataGridViewReserva.AllowUserToDeleteRows = False
        Me.DataGridViewReserva.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewReserva.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewReserva.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewReserva.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewReserva.Name = "DataGridViewReserva"
        Me.DataGridViewReserva.ReadOnly = True
        Me.DataGridViewReserva.RowHeadersVisible = False
        Me.DataGridViewReserva.RowTemplate.Height = 30
        Me.DataGridViewReserva.RowTemplate.ReadOnly = True
        Me.DataGridViewReserva.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewReserva.TabIndex = 0
        '
        'Ajustes
        '
        Me.Ajustes.Controls.Add(Me.DataGridViewAjuste)
        Me.Ajustes.Location = New System.Drawing.Point(4, 22)
        Me.Ajustes.Name = "Ajustes"
        Me.Ajustes.Size = New System.Drawing.Size(729, 264)
        Me.Ajustes.TabIndex = 3
        Me.Ajustes.Text = "Ajustes"
        Me.Ajustes.UseVisualStyleBackColor = True
        '
        'DataGridViewAjuste
        '
        Me.DataGridViewAjuste.AllowUserToAddRows = False
        Me.DataGridViewAjuste.AllowUserToDeleteRows = False
        Me.DataGridViewAjuste.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewAjuste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAjuste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewAjuste.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewAjuste.Name = "DataGridViewAjuste"
        Me.DataGridViewAjuste.ReadOnly = True
        Me.DataGridViewAjuste.RowHeadersVisible = False
        Me.DataGridViewAjuste.RowTemplate.Height = 30
        Me.DataGridViewAjuste.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewAjuste.TabIndex = 0
        '
        'Vendas
        '
        Me.Vendas.Controls.Add(Me.DataGridViewMovimento)
        Me.Vendas.Location = New System.Drawing.Point(4, 22)
        Me.Vendas.Name = "Vendas"
        Me.Vendas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Vendas.Size = New System.Drawing.Size(729, 264)
        Me.Vendas.TabIndex = 4
        Me.Vendas.Text = "Vendas"
        Me.Vendas.UseVisualStyleBackColor = True
        '
        'DataGridViewMovimento
        '
        Me.DataGridViewMovimento.AllowUserToAddRows = False
        Me.DataGridViewMovimento.AllowUserToDeleteRows = False
        Me.DataGridViewMovimento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewMovimento.BackgroundColor = System.Drawing.Color.DarkGray
        Me.DataGridViewMovimento.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMovimento.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewMovimento.Name = "DataGridViewMovimento"
        Me.DataGridViewMovimento.ReadOnly = True
        Me.DataGridViewMovimento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridViewMovimento.RowHeadersVisible = False
        Me.DataGridViewMovimento.RowTemplate.Height = 30
        Me.DataGridViewMovimento.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewMovimento.TabIndex = 0
        '
        'Cadastro
        '
        Me.Cadastro.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Cadastro.Controls.Add(Me.Button11)
        Me.Cadastro.Controls.Add(Me.CheckKit)
        Me.Cadastro.Controls.Add(Me.Button8)
        Me.Cadastro.Controls.Add(Me.txtCatalogo)
        Me.Cadastro.Controls.Add(Me.Label91)
        Me.Cadastro.Controls.Add(Me.CheckGrade)
        Me.Cadastro.Controls.Add(Me.GroupBox9)
        Me.Cadastro.Controls.Add(Me.TxtComprimento)
        Me.Cadastro.Controls.Add(Me.Label71)
        Me.Cadastro.Controls.Add(Me.TxtLargura)
        Me.Cadastro.Controls.Add(Me.Label70)
        Me.Cadastro.Controls.Add(Me.TxtAltura)
        Me.Cadastro.Controls.Add(Me.Label69)
        Me.Cadastro.Controls.Add(Me.Label63)
        Me.Cadastro.Controls.Add(Me.TxtDescANP)
        Me.Cadastro.Controls.Add(Me.ComboTipoValidade)
        Me.Cadastro.Controls.Add(Me.TxtTempoReposição)
        Me.Cadastro.Controls.Add(Me.Label68)
        Me.Cadastro.Controls.Add(Me.TxtDiasValidade)
        Me.Cadastro.Controls.Add(Me.Label67)
        Me.Cadastro.Controls.Add(Me.Label66)
        Me.Cadastro.Controls.Add(Me.TxtCubagem)
        Me.Cadastro.Controls.Add(Me.Label65)
        Me.Cadastro.Controls.Add(Me.TxtCombustível)
        Me.Cadastro.Controls.Add(Me.Label64)
        Me.Cadastro.Controls.Add(Me.CheckNãoComissionar)
        Me.Cadastro.Controls.Add(Me.CheckAtivo)
        Me.Cadastro.Controls.Add(Me.txtMoeda)
        Me.Cadastro.Controls.Add(Me.txtTipo)
        Me.Cadastro.Controls.Add(Me.txtLocalizacao)
        Me.Cadastro.Controls.Add(Me.txtMarca)
        Me.Cadastro.Controls.Add(Me.txtSetor)
        Me.Cadastro.Controls.Add(Me.txtLinha)
        Me.Cadastro.Controls.Add(Me.txtComissao)
        Me.Cadastro.Controls.Add(Me.txtPacote)
        Me.Cadastro.Controls.Add(Me.txtPeso)
        Me.Cadastro.Controls.Add(Me.txtUnidade)
        Me.Cadastro.Controls.Add(Me.Label24)
        Me.Cadastro.Controls.Add(Me.Label25)
        Me.Cadastro.Controls.Add(Me.Label26)
        Me.Cadastro.Controls.Add(Me.Label27)
        Me.Cadastro.Controls.Add(Me.Label28)
        Me.Cadastro.Controls.Add(Me.Label29)
        Me.Cadastro.Controls.Add(Me.Label30)
        Me.Cadastro.Controls.Add(Me.Label31)
        Me.Cadastro.Controls.Add(Me.Label32)
        Me.Cadastro.Controls.Add(Me.Label33)
        Me.Cadastro.Location = New System.Drawing.Point(4, 22)
        Me.Cadastro.Name = "Cadastro"
        Me.Cadastro.Size = New System.Drawing.Size(729, 264)
        Me.Cadastro.TabIndex = 1
        Me.Cadastro.Text = "Cadastro"
        Me.Cadastro.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(477, 214)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(35, 33)
        Me.Button11.TabIndex = 140
        Me.Button11.UseVisualStyleBackColor = True
        '
        'CheckKit
        '
        Me.CheckKit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckKit.ForeColor = System.Drawing.Color.Blue
        Me.CheckKit.Location = New System.Drawing.Point(304, 245)
        Me.CheckKit.Name = "CheckKit"
        Me.CheckKit.Size = New System.Drawing.Size(112, 16)
        Me.CheckKit.TabIndex = 138
        Me.CheckKit.TabStop = False
        Me.CheckKit.Text = "KIT"
        Me.CheckKit.Visible = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(65, 215)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(37, 29)
        Me.Button8.TabIndex = 137
        Me.Button8.TabStop = False
        Me.Button8.Text = " "
        Me.ToolTip1.SetToolTip(Me.Button8, "Localizar Imagem")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'txtCatalogo
        '
        Me.txtCatalogo.Location = New System.Drawing.Point(104, 220)
        Me.txtCatalogo.Name = "txtCatalogo"
        Me.txtCatalogo.Size = New System.Drawing.Size(367, 20)
        Me.txtCatalogo.TabIndex = 135
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(3, 224)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(56, 16)
        Me.Label91.TabIndex = 136
        Me.Label91.Text = "Catalogo"
        '
        'CheckGrade
        '
        Me.CheckGrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckGrade.ForeColor = System.Drawing.Color.Blue
        Me.CheckGrade.Location = New System.Drawing.Point(186, 245)
        Me.CheckGrade.Name = "CheckGrade"
        Me.CheckGrade.Size = New System.Drawing.Size(112, 16)
        Me.CheckGrade.TabIndex = 55
        Me.CheckGrade.TabStop = False
        Me.CheckGrade.Text = "Grade/Variação"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtBarrasCaixaQtde)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.txtBarrasCaixa)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Location = New System.Drawing.Point(282, 163)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(204, 54)
        Me.GroupBox9.TabIndex = 54
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Caixa "
        '
        'txtBarrasCaixaQtde
        '
        Me.txtBarrasCaixaQtde.Location = New System.Drawing.Point(81, 31)
        Me.txtBarrasCaixaQtde.Name = "txtBarrasCaixaQtde"
        Me.txtBarrasCaixaQtde.Size = New System.Drawing.Size(108, 20)
        Me.txtBarrasCaixaQtde.TabIndex = 55
        Me.txtBarrasCaixaQtde.Text = " "
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(6, 35)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(108, 15)
        Me.Label74.TabIndex = 57
        Me.Label74.Text = "Quantidade"
        '
        'txtBarrasCaixa
        '
        Me.txtBarrasCaixa.Location = New System.Drawing.Point(81, 10)
        Me.txtBarrasCaixa.Name = "txtBarrasCaixa"
        Me.txtBarrasCaixa.Size = New System.Drawing.Size(108, 20)
        Me.txtBarrasCaixa.TabIndex = 54
        Me.txtBarrasCaixa.Text = " "
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(6, 15)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(108, 17)
        Me.Label73.TabIndex = 56
        Me.Label73.Text = "Código Barras"
        '
        'TxtComprimento
        '
        Me.TxtComprimento.Location = New System.Drawing.Point(626, 226)
        Me.TxtComprimento.Name = "TxtComprimento"
        Me.TxtComprimento.Size = New System.Drawing.Size(84, 20)
        Me.TxtComprimento.TabIndex = 12
        Me.TxtComprimento.Text = " "
        Me.TxtComprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtComprimento, "Validade dias: Quantidade de dias que o produto será válido ou estará na garantia" &
        "")
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.Color.Blue
        Me.Label71.Location = New System.Drawing.Point(524, 233)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(74, 23)
        Me.Label71.TabIndex = 49
        Me.Label71.Text = "Comprimento"
        '
        'TxtLargura
        '
        Me.TxtLargura.Location = New System.Drawing.Point(626, 203)
        Me.TxtLargura.Name = "TxtLargura"
        Me.TxtLargura.Size = New System.Drawing.Size(84, 20)
        Me.TxtLargura.TabIndex = 11
        Me.TxtLargura.Text = " "
        Me.TxtLargura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtLargura, "Validade dias: Quantidade de dias que o produto será válido ou estará na garantia" &
        "")
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.Blue
        Me.Label70.Location = New System.Drawing.Point(524, 210)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(74, 23)
        Me.Label70.TabIndex = 47
        Me.Label70.Text = "Largura"
        '
        'TxtAltura
        '
        Me.TxtAltura.Location = New System.Drawing.Point(626, 180)
        Me.TxtAltura.Name = "TxtAltura"
        Me.TxtAltura.Size = New System.Drawing.Size(84, 20)
        Me.TxtAltura.TabIndex = 10
        Me.TxtAltura.Text = " "
        Me.TxtAltura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtAltura, "Validade dias: Quantidade de dias que o produto será válido ou estará na garantia" &
        "")
        '
        'Label69
        '
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(524, 187)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(74, 23)
        Me.Label69.TabIndex = 45
        Me.Label69.Text = "Altura"
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(4, 197)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(96, 23)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "Descrição ANP"
        '
        'TxtDescANP
        '
        Me.TxtDescANP.Location = New System.Drawing.Point(105, 193)
        Me.TxtDescANP.Name = "TxtDescANP"
        Me.TxtDescANP.Size = New System.Drawing.Size(175, 20)
        Me.TxtDescANP.TabIndex = 8
        Me.TxtDescANP.Text = " "
        '
        'ComboTipoValidade
        '
        Me.ComboTipoValidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipoValidade.FormattingEnabled = True
        Me.ComboTipoValidade.Location = New System.Drawing.Point(105, 103)
        Me.ComboTipoValidade.Name = "ComboTipoValidade"
        Me.ComboTipoValidade.Size = New System.Drawing.Size(84, 21)
        Me.ComboTipoValidade.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ComboTipoValidade, "Validade tipo: Informe se o tipo do produto será de validade ou garantia")
        '
        'TxtTempoReposição
        '
        Me.TxtTempoReposição.Location = New System.Drawing.Point(105, 149)
        Me.TxtTempoReposição.Name = "TxtTempoReposição"
        Me.TxtTempoReposição.Size = New System.Drawing.Size(84, 20)
        Me.TxtTempoReposição.TabIndex = 6
        Me.TxtTempoReposição.Text = " "
        Me.TxtTempoReposição.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTempoReposição, "Quanto tempo é necessário para repor a mercadoria. O tempo de reposição é o interv" &
        "alo da emissão do pedido de compras do produto até seu recebimento pela empresa")
        '
        'Label68
        '
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(3, 155)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(102, 18)
        Me.Label68.TabIndex = 41
        Me.Label68.Text = "Prazo p/ Reposição"
        '
        'TxtDiasValidade
        '
        Me.TxtDiasValidade.Location = New System.Drawing.Point(105, 127)
        Me.TxtDiasValidade.Name = "TxtDiasValidade"
        Me.TxtDiasValidade.Size = New System.Drawing.Size(84, 20)
        Me.TxtDiasValidade.TabIndex = 5
        Me.TxtDiasValidade.Text = " "
        Me.TxtDiasValidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtDiasValidade, "Validade dias: Quantidade de dias que o produto será válido ou estará na garantia" &
        "")
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Location = New System.Drawing.Point(3, 134)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(74, 23)
        Me.Label67.TabIndex = 39
        Me.Label67.Text = "Dias Validade"
        '
        'Label66
        '
        Me.Label66.ForeColor = System.Drawing.Color.Blue
        Me.Label66.Location = New System.Drawing.Point(3, 110)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(74, 23)
        Me.Label66.TabIndex = 37
        Me.Label66.Text = "Tipo Validade"
        '
        'TxtCubagem
        '
        Me.TxtCubagem.Location = New System.Drawing.Point(626, 158)
        Me.TxtCubagem.Name = "TxtCubagem"
        Me.TxtCubagem.Size = New System.Drawing.Size(84, 20)
        Me.TxtCubagem.TabIndex = 9
        Me.TxtCubagem.Text = " "
        Me.TxtCubagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(524, 163)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 23)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = "Cubagem"
        '
        'TxtCombustível
        '
        Me.TxtCombustível.Location = New System.Drawing.Point(105, 170)
        Me.TxtCombustível.Name = "TxtCombustível"
        Me.TxtCombustível.Size = New System.Drawing.Size(84, 20)
        Me.TxtCombustível.TabIndex = 7
        Me.TxtCombustível.Text = " "
        Me.TxtCombustível.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(3, 173)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 23)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "Combustível ANP"
        '
        'CheckNãoComissionar
        '
        Me.CheckNãoComissionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckNãoComissionar.ForeColor = System.Drawing.Color.Blue
        Me.CheckNãoComissionar.Location = New System.Drawing.Point(68, 245)
        Me.CheckNãoComissionar.Name = "CheckNãoComissionar"
        Me.CheckNãoComissionar.Size = New System.Drawing.Size(112, 16)
        Me.CheckNãoComissionar.TabIndex = 14
        Me.CheckNãoComissionar.TabStop = False
        Me.CheckNãoComissionar.Text = "Não Comissionar"
        '
        'CheckAtivo
        '
        Me.CheckAtivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckAtivo.ForeColor = System.Drawing.Color.Blue
        Me.CheckAtivo.Location = New System.Drawing.Point(6, 243)
        Me.CheckAtivo.Name = "CheckAtivo"
        Me.CheckAtivo.Size = New System.Drawing.Size(56, 20)
        Me.CheckAtivo.TabIndex = 13
        Me.CheckAtivo.TabStop = False
        Me.CheckAtivo.Text = "Ativo"
        '
        'txtSetor
        '
        Me.txtSetor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSetor.DropDownWidth = 156
        Me.txtSetor.Location = New System.Drawing.Point(281, 40)
        Me.txtSetor.Name = "txtSetor"
        Me.txtSetor.Size = New System.Drawing.Size(429, 21)
        Me.txtSetor.Sorted = True
        Me.txtSetor.TabIndex = 16
        '
        'txtLinha
        '
        Me.txtLinha.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinha.DropDownWidth = 156
        Me.txtLinha.Location = New System.Drawing.Point(281, 16)
        Me.txtLinha.Name = "txtLinha"
        Me.txtLinha.Size = New System.Drawing.Size(429, 21)
        Me.txtLinha.Sorted = True
        Me.txtLinha.TabIndex = 15
        '
        'txtComissao
        '
        Me.txtComissao.Location = New System.Drawing.Point(69, 79)
        Me.txtComissao.Name = "txtComissao"
        Me.txtComissao.Size = New System.Drawing.Size(120, 20)
        Me.txtComissao.TabIndex = 3
        Me.txtComissao.Text = " "
        Me.txtComissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPacote
        '
        Me.txtPacote.Location = New System.Drawing.Point(69, 57)
        Me.txtPacote.Name = "txtPacote"
        Me.txtPacote.Size = New System.Drawing.Size(120, 20)
        Me.txtPacote.TabIndex = 2
        Me.txtPacote.Text = " "
        Me.txtPacote.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnidade
        '
        Me.txtUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtUnidade.DropDownWidth = 104
        Me.txtUnidade.Location = New System.Drawing.Point(69, 12)
        Me.txtUnidade.Name = "txtUnidade"
        Me.txtUnidade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnidade.Size = New System.Drawing.Size(120, 21)
        Me.txtUnidade.Sorted = True
        Me.txtUnidade.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(4, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 16)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Unidade"
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(3, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 21)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Pêso Liq."
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(3, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Pacote C/"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(3, 84)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Comissão"
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(216, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 16)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Linha"
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(216, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 16)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Setor"
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(216, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 16)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Marca"
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(216, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 16)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Localização"
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(216, 117)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 16)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "Tipo"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(216, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 16)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Moeda"
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(939, 294)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(37, 29)
        Me.Button9.TabIndex = 138
        Me.Button9.TabStop = False
        Me.Button9.Text = " "
        Me.ToolTip1.SetToolTip(Me.Button9, "Localizar Imagem")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Estoque
        '
        Me.Estoque.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Estoque.Controls.Add(Me.Label93)
        Me.Estoque.Controls.Add(Me.ComboDespesa)
        Me.Estoque.Controls.Add(Me.Label94)
        Me.Estoque.Controls.Add(Me.ComboCCusto)
        Me.Estoque.Controls.Add(Me.TxtPedCompra)
        Me.Estoque.Controls.Add(Me.Label92)
        Me.Estoque.Controls.Add(Me.txtValidade)
        Me.Estoque.Controls.Add(Me.Label88)
        Me.Estoque.Controls.Add(Me.txtComposição)
        Me.Estoque.Controls.Add(Me.Label87)
        Me.Estoque.Controls.Add(Me.txtModelo)
        Me.Estoque.Controls.Add(Me.Label86)
        Me.Estoque.Controls.Add(Me.txtTamanho)
        Me.Estoque.Controls.Add(Me.Label85)
        Me.Estoque.Controls.Add(Me.txtCor)
        Me.Estoque.Controls.Add(Me.Label84)
        Me.Estoque.Controls.Add(Me.Button6)
        Me.Estoque.Controls.Add(Me.Label83)
        Me.Estoque.Controls.Add(Me.txtDisponível)
        Me.Estoque.Controls.Add(Me.Label82)
        Me.Estoque.Controls.Add(Me.txtGalpão)
        Me.Estoque.Controls.Add(Me.Button5)
        Me.Estoque.Controls.Add(Me.txtPedidos)
        Me.Estoque.Controls.Add(Me.Label72)
        Me.Estoque.Controls.Add(Me.txtComprar)
        Me.Estoque.Controls.Add(Me.Label62)
        Me.Estoque.Controls.Add(Me.GroupBox4)
        Me.Estoque.Controls.Add(Me.txtCadastro)
        Me.Estoque.Controls.Add(Me.txtBaixarEstoque)
        Me.Estoque.Controls.Add(Me.txtUltimaVenda)
        Me.Estoque.Controls.Add(Me.txtMinimo)
        Me.Estoque.Controls.Add(Me.txtReserva)
        Me.Estoque.Controls.Add(Me.txtSaidas)
        Me.Estoque.Controls.Add(Me.txtSaldoAtual)
        Me.Estoque.Controls.Add(Me.txtEntradas)
        Me.Estoque.Controls.Add(Me.txtSaldoAnterior)
        Me.Estoque.Controls.Add(Me.Label34)
        Me.Estoque.Controls.Add(Me.Label35)
        Me.Estoque.Controls.Add(Me.Label36)
        Me.Estoque.Controls.Add(Me.Label37)
        Me.Estoque.Controls.Add(Me.Label38)
        Me.Estoque.Controls.Add(Me.Label39)
        Me.Estoque.Controls.Add(Me.Label40)
        Me.Estoque.Controls.Add(Me.Label41)
        Me.Estoque.Controls.Add(Me.Label42)
        Me.Estoque.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Estoque.Location = New System.Drawing.Point(4, 22)
        Me.Estoque.Name = "Estoque"
        Me.Estoque.Size = New System.Drawing.Size(729, 264)
        Me.Estoque.TabIndex = 2
        Me.Estoque.Text = "Estoque"
        Me.Estoque.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(195, 216)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(85, 18)
        Me.Label93.TabIndex = 137
        Me.Label93.Text = "Plano de Contas"
        '
        'ComboDespesa
        '
        Me.ComboDespesa.DropDownWidth = 272
        Me.ComboDespesa.Location = New System.Drawing.Point(286, 209)
        Me.ComboDespesa.Name = "ComboDespesa"
        Me.ComboDespesa.Size = New System.Drawing.Size(110, 21)
        Me.ComboDespesa.TabIndex = 136
        '
        'Label94
        '
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(195, 195)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(88, 18)
        Me.Label94.TabIndex = 135
        Me.Label94.Text = "Centro de custo"
        '
        'ComboCCusto
        '
        Me.ComboCCusto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCCusto.DropDownWidth = 272
        Me.ComboCCusto.Location = New System.Drawing.Point(286, 184)
        Me.ComboCCusto.Name = "ComboCCusto"
        Me.ComboCCusto.Size = New System.Drawing.Size(110, 21)
        Me.ComboCCusto.TabIndex = 134
        '
        'TxtPedCompra
        '
        Me.TxtPedCompra.Enabled = False
        Me.TxtPedCompra.Location = New System.Drawing.Point(73, 182)
        Me.TxtPedCompra.Name = "TxtPedCompra"
        Me.TxtPedCompra.Size = New System.Drawing.Size(116, 20)
        Me.TxtPedCompra.TabIndex = 132
        Me.TxtPedCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.Location = New System.Drawing.Point(3, 186)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 16)
        Me.Label92.TabIndex = 133
        Me.Label92.Text = "Ped. Compra:"
        '
        'txtValidade
        '
        Me.txtValidade.Location = New System.Drawing.Point(286, 138)
        Me.txtValidade.Name = "txtValidade"
        Me.txtValidade.Size = New System.Drawing.Size(110, 20)
        Me.txtValidade.TabIndex = 130
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(195, 142)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 16)
        Me.Label88.TabIndex = 131
        Me.Label88.Text = "Validade"
        '
        'txtComposição
        '
        Me.txtComposição.Location = New System.Drawing.Point(286, 117)
        Me.txtComposição.Name = "txtComposição"
        Me.txtComposição.Size = New System.Drawing.Size(110, 20)
        Me.txtComposição.TabIndex = 128
        Me.txtComposição.Visible = False
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(195, 121)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 16)
        Me.Label87.TabIndex = 129
        Me.Label87.Text = "Composição"
        Me.Label87.Visible = False
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(286, 95)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(110, 20)
        Me.txtModelo.TabIndex = 126
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(195, 99)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(72, 16)
        Me.Label86.TabIndex = 127
        Me.Label86.Text = "Modelo"
        '
        'txtTamanho
        '
        Me.txtTamanho.Location = New System.Drawing.Point(286, 73)
        Me.txtTamanho.Name = "txtTamanho"
        Me.txtTamanho.Size = New System.Drawing.Size(110, 20)
        Me.txtTamanho.TabIndex = 124
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(195, 77)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(72, 16)
        Me.Label85.TabIndex = 125
        Me.Label85.Text = "Tamanho"
        '
        'txtCor
        '
        Me.txtCor.Location = New System.Drawing.Point(286, 51)
        Me.txtCor.Name = "txtCor"
        Me.txtCor.Size = New System.Drawing.Size(110, 20)
        Me.txtCor.TabIndex = 122
        '
        'Label84
        '
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(195, 55)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 16)
        Me.Label84.TabIndex = 123
        Me.Label84.Text = "Cor"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = My.Resources.Resources.luupa
        Me.Button6.Location = New System.Drawing.Point(73, 137)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 22)
        Me.Button6.TabIndex = 121
        Me.Button6.Text = "<<"
        Me.ToolTip1.SetToolTip(Me.Button6, "Totalizar pedidos em aberto")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(3, 167)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 15)
        Me.Label83.TabIndex = 120
        Me.Label83.Text = "Disponível"
        '
        'txtDisponível
        '
        Me.txtDisponível.Enabled = False
        Me.txtDisponível.Location = New System.Drawing.Point(73, 160)
        Me.txtDisponível.Name = "txtDisponível"
        Me.txtDisponível.Size = New System.Drawing.Size(116, 20)
        Me.txtDisponível.TabIndex = 119
        Me.txtDisponível.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.ForeColor = System.Drawing.Color.Blue
        Me.Label82.Location = New System.Drawing.Point(3, 143)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(56, 17)
        Me.Label82.TabIndex = 118
        Me.Label82.Text = "Galpão"
        '
        'txtGalpão
        '
        Me.txtGalpão.Enabled = False
        Me.txtGalpão.Location = New System.Drawing.Point(109, 138)
        Me.txtGalpão.Name = "txtGalpão"
        Me.txtGalpão.Size = New System.Drawing.Size(80, 20)
        Me.txtGalpão.TabIndex = 117
        Me.txtGalpão.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = My.Resources.Resources.luupa
        Me.Button5.Location = New System.Drawing.Point(73, 114)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 22)
        Me.Button5.TabIndex = 116
        Me.Button5.Text = "<<"
        Me.ToolTip1.SetToolTip(Me.Button5, "Totalizar pedidos em aberto")
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'txtPedidos
        '
        Me.txtPedidos.Enabled = False
        Me.txtPedidos.Location = New System.Drawing.Point(109, 116)
        Me.txtPedidos.Name = "txtPedidos"
        Me.txtPedidos.Size = New System.Drawing.Size(80, 20)
        Me.txtPedidos.TabIndex = 5
        Me.txtPedidos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPedidos, "Incluso pedidos não faturados, faltas e faturar")
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(3, 123)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(48, 16)
        Me.Label72.TabIndex = 115
        Me.Label72.Text = "Pedidos"
        '
        'txtComprar
        '
        Me.txtComprar.Location = New System.Drawing.Point(73, 228)
        Me.txtComprar.Name = "txtComprar"
        Me.txtComprar.Size = New System.Drawing.Size(116, 20)
        Me.txtComprar.TabIndex = 7
        Me.txtComprar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(3, 232)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 16)
        Me.Label62.TabIndex = 113
        Me.Label62.Text = "Comprar:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtMargemPreçoSite)
        Me.GroupBox4.Controls.Add(Me.txtPreçoSite)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.txtÚltimoCusto)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.txtCustoCompra)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.txtDescMaximo)
        Me.GroupBox4.Controls.Add(Me.LbltxtDesctoMaximo)
        Me.GroupBox4.Controls.Add(Me.txtMargemTabela)
        Me.GroupBox4.Controls.Add(Me.txtMargemAVista)
        Me.GroupBox4.Controls.Add(Me.txtAtacado)
        Me.GroupBox4.Controls.Add(Me.txtPromocao)
        Me.GroupBox4.Controls.Add(Me.txtTabela)
        Me.GroupBox4.Controls.Add(Me.txtAVista)
        Me.GroupBox4.Controls.Add(Me.txtCustoMedio)
        Me.GroupBox4.Controls.Add(Me.txtMargemPromocao)
        Me.GroupBox4.Controls.Add(Me.txtQteMin)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Location = New System.Drawing.Point(405, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 229)
        Me.GroupBox4.TabIndex = 111
        Me.GroupBox4.TabStop = False
        '
        'txtMargemPreçoSite
        '
        Me.txtMargemPreçoSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMargemPreçoSite.Location = New System.Drawing.Point(227, 150)
        Me.txtMargemPreçoSite.Name = "txtMargemPreçoSite"
        Me.txtMargemPreçoSite.Size = New System.Drawing.Size(76, 20)
        Me.txtMargemPreçoSite.TabIndex = 18
        Me.txtMargemPreçoSite.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPreçoSite
        '
        Me.txtPreçoSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPreçoSite.Location = New System.Drawing.Point(107, 150)
        Me.txtPreçoSite.Name = "txtPreçoSite"
        Me.txtPreçoSite.Size = New System.Drawing.Size(111, 20)
        Me.txtPreçoSite.TabIndex = 17
        Me.txtPreçoSite.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.ForeColor = System.Drawing.Color.Blue
        Me.Label89.Location = New System.Drawing.Point(6, 160)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(95, 16)
        Me.Label89.TabIndex = 134
        Me.Label89.Text = "Preço Site "
        '
        'txtÚltimoCusto
        '
        Me.txtÚltimoCusto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtÚltimoCusto.Location = New System.Drawing.Point(107, 59)
        Me.txtÚltimoCusto.Name = "txtÚltimoCusto"
        Me.txtÚltimoCusto.Size = New System.Drawing.Size(111, 20)
        Me.txtÚltimoCusto.TabIndex = 132
        Me.txtÚltimoCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(6, 63)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 16)
        Me.Label80.TabIndex = 131
        Me.Label80.Text = "Último Custo"
        '
        'txtCustoCompra
        '
        Me.txtCustoCompra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCustoCompra.Location = New System.Drawing.Point(107, 9)
        Me.txtCustoCompra.Name = "txtCustoCompra"
        Me.txtCustoCompra.Size = New System.Drawing.Size(111, 20)
        Me.txtCustoCompra.TabIndex = 129
        Me.txtCustoCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(6, 15)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(95, 26)
        Me.Label79.TabIndex = 130
        Me.Label79.Text = "Custo de compra"
        '
        'txtDescMaximo
        '
        Me.txtDescMaximo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescMaximo.Location = New System.Drawing.Point(141, 195)
        Me.txtDescMaximo.Name = "txtDescMaximo"
        Me.txtDescMaximo.Size = New System.Drawing.Size(77, 20)
        Me.txtDescMaximo.TabIndex = 21
        Me.txtDescMaximo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbltxtDesctoMaximo
        '
        Me.LbltxtDesctoMaximo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LbltxtDesctoMaximo.ForeColor = System.Drawing.Color.Blue
        Me.LbltxtDesctoMaximo.Location = New System.Drawing.Point(6, 202)
        Me.LbltxtDesctoMaximo.Name = "LbltxtDesctoMaximo"
        Me.LbltxtDesctoMaximo.Size = New System.Drawing.Size(112, 16)
        Me.LbltxtDesctoMaximo.TabIndex = 128
        Me.LbltxtDesctoMaximo.Text = "Desconto Máximo %"
        '
        'txtMargemTabela
        '
        Me.txtMargemTabela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMargemTabela.Location = New System.Drawing.Point(227, 105)
        Me.txtMargemTabela.Name = "txtMargemTabela"
        Me.txtMargemTabela.Size = New System.Drawing.Size(76, 20)
        Me.txtMargemTabela.TabIndex = 15
        Me.txtMargemTabela.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMargemAVista
        '
        Me.txtMargemAVista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMargemAVista.Location = New System.Drawing.Point(227, 82)
        Me.txtMargemAVista.Name = "txtMargemAVista"
        Me.txtMargemAVista.Size = New System.Drawing.Size(76, 20)
        Me.txtMargemAVista.TabIndex = 14
        Me.txtMargemAVista.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAtacado
        '
        Me.txtAtacado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAtacado.Location = New System.Drawing.Point(107, 172)
        Me.txtAtacado.Name = "txtAtacado"
        Me.txtAtacado.Size = New System.Drawing.Size(111, 20)
        Me.txtAtacado.TabIndex = 19
        Me.txtAtacado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPromocao
        '
        Me.txtPromocao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPromocao.Location = New System.Drawing.Point(107, 128)
        Me.txtPromocao.Name = "txtPromocao"
        Me.txtPromocao.Size = New System.Drawing.Size(111, 20)
        Me.txtPromocao.TabIndex = 12
        Me.txtPromocao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTabela
        '
        Me.txtTabela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTabela.Location = New System.Drawing.Point(107, 105)
        Me.txtTabela.Name = "txtTabela"
        Me.txtTabela.Size = New System.Drawing.Size(111, 20)
        Me.txtTabela.TabIndex = 11
        Me.txtTabela.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAVista
        '
        Me.txtAVista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAVista.Location = New System.Drawing.Point(107, 82)
        Me.txtAVista.Name = "txtAVista"
        Me.txtAVista.Size = New System.Drawing.Size(111, 20)
        Me.txtAVista.TabIndex = 10
        Me.txtAVista.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCustoMedio
        '
        Me.txtCustoMedio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCustoMedio.Location = New System.Drawing.Point(107, 35)
        Me.txtCustoMedio.Name = "txtCustoMedio"
        Me.txtCustoMedio.Size = New System.Drawing.Size(111, 20)
        Me.txtCustoMedio.TabIndex = 9
        Me.txtCustoMedio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMargemPromocao
        '
        Me.txtMargemPromocao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMargemPromocao.Location = New System.Drawing.Point(227, 128)
        Me.txtMargemPromocao.Name = "txtMargemPromocao"
        Me.txtMargemPromocao.Size = New System.Drawing.Size(76, 20)
        Me.txtMargemPromocao.TabIndex = 16
        Me.txtMargemPromocao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQteMin
        '
        Me.txtQteMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQteMin.Location = New System.Drawing.Point(267, 172)
        Me.txtQteMin.Name = "txtQteMin"
        Me.txtQteMin.Size = New System.Drawing.Size(36, 20)
        Me.txtQteMin.TabIndex = 20
        Me.txtQteMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(6, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 16)
        Me.Label44.TabIndex = 120
        Me.Label44.Text = "Custo Médio"
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(6, 86)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 16)
        Me.Label45.TabIndex = 121
        Me.Label45.Text = "Preço a Vista"
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(6, 111)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 19)
        Me.Label46.TabIndex = 122
        Me.Label46.Text = "Preço Tabela"
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(6, 136)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(95, 16)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "Preço Promoção"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(6, 182)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 16)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "Valor Atacado"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(224, 178)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 16)
        Me.Label49.TabIndex = 125
        Me.Label49.Text = "Qte.Min"
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(227, 63)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 16)
        Me.Label50.TabIndex = 126
        Me.Label50.Text = "Margem"
        '
        'txtCadastro
        '
        Me.txtCadastro.Location = New System.Drawing.Point(286, 7)
        Me.txtCadastro.Name = "txtCadastro"
        Me.txtCadastro.Size = New System.Drawing.Size(110, 20)
        Me.txtCadastro.TabIndex = 9
        '
        'txtMinimo
        '
        Me.txtMinimo.Location = New System.Drawing.Point(73, 205)
        Me.txtMinimo.Name = "txtMinimo"
        Me.txtMinimo.Size = New System.Drawing.Size(116, 20)
        Me.txtMinimo.TabIndex = 6
        Me.txtMinimo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(4, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 16)
        Me.Label34.TabIndex = 58
        Me.Label34.Text = "Sdo.Anterior"
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(5, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 16)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Entradas"
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(4, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 20)
        Me.Label36.TabIndex = 60
        Me.Label36.Text = "Saídas"
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(3, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 16)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "Sdo.Atual"
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(3, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 16)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = "Reserva"
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(5, 212)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 16)
        Me.Label39.TabIndex = 99
        Me.Label39.Text = "Mínimo"
        '
        'DataValidade
        '
        Me.DataValidade.Enabled = False
        Me.DataValidade.ImageIndex = 25
        Me.DataValidade.Name = "DataValidade"
        Me.DataValidade.Tag = "DataValidade"
        Me.DataValidade.ToolTipText = "Data de Validade Dos Produtos"
        Me.DataValidade.Visible = False
        '
        'UltimoRegistro
        '
        Me.UltimoRegistro.ImageIndex = 12
        Me.UltimoRegistro.Name = "UltimoRegistro"
        Me.UltimoRegistro.Tag = "UltimoRegistro"
        Me.UltimoRegistro.ToolTipText = "Último Produto"
        '
        'Novo
        '
        Me.Novo.ImageIndex = 0
        Me.Novo.Name = "Novo"
        Me.Novo.Tag = "Novo"
        Me.Novo.ToolTipText = "Incluir Novo Produto"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(72, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(72, 54)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 20)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(72, 75)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(746, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 234)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(210, 206)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(941, 515)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 16)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Sair"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(743, 307)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(101, 13)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "Nome da Imagem"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(845, 515)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 93
        Me.Label20.Text = "Salvar"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(909, 515)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "F12-"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.Location = New System.Drawing.Point(1, 15)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(56, 23)
        Me.LinkLabel16.TabIndex = 0
        Me.LinkLabel16.TabStop = True
        '
        'VizualizarProdutos
        '
        Me.VizualizarProdutos.Enabled = False
        Me.VizualizarProdutos.ImageKey = "Agrupar (1).png"
        Me.VizualizarProdutos.Name = "VizualizarProdutos"
        Me.VizualizarProdutos.Tag = "VizualizarProdutos"
        Me.VizualizarProdutos.ToolTipText = "Visualizar Produtos"
        Me.VizualizarProdutos.Visible = False
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Novo, Me.Salvar, Me.ToolBarButton15, Me.Excluir1, Me.Relatórios, Me.Pesquisar, Me.ToolBarButton1, Me.PrimeiroRegistro1, Me.RegistroAnterior, Me.ProximoRegistro, Me.UltimoRegistro, Me.VizualizarProdutos, Me.Custos, Me.Serviços, Me.Configurações, Me.Inventário, Me.Etiquetas, Me.Transferencia, Me.EstoqueMinimo, Me.Sair, Me.DataValidade})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(45, 45)
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(990, 44)
        Me.ToolBar1.TabIndex = 73
        '
        'ToolBarButton15
        '
        Me.ToolBarButton15.ImageIndex = 13
        Me.ToolBarButton15.Name = "ToolBarButton15"
        Me.ToolBarButton15.Tag = "LimparProdutos"
        Me.ToolBarButton15.ToolTipText = "Limpar Registro"
        '
        'Excluir1
        '
        Me.Excluir1.ImageIndex = 43
        Me.Excluir1.Name = "Excluir1"
        Me.Excluir1.Tag = "Excluir"
        Me.Excluir1.ToolTipText = "Excluir Produto"
        '
        'Relatórios
        '
        Me.Relatórios.ImageIndex = 6
        Me.Relatórios.Name = "Relatórios"
        Me.Relatórios.Tag = "Relatórios"
        Me.Relatórios.ToolTipText = "Relatórios"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageKey = "procurar Binoculars-52.png"
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "Procurar2"
        Me.ToolBarButton1.ToolTipText = "Pesquisar Produtos"
        '
        'PrimeiroRegistro1
        '
        Me.PrimeiroRegistro1.ImageIndex = 9
        Me.PrimeiroRegistro1.Name = "PrimeiroRegistro1"
        Me.PrimeiroRegistro1.Tag = "PrimeiroRegistro"
        Me.PrimeiroRegistro1.ToolTipText = "Primeiro Produto"
        '
        'Serviços
        '
        Me.Serviços.ImageIndex = 16
        Me.Serviços.Name = "Serviços"
        Me.Serviços.Tag = "Serviços"
        Me.Serviços.ToolTipText = "Cadastro de Serviços"
        '
        'Configurações
        '
        Me.Configurações.ImageIndex = 38
        Me.Configurações.Name = "Configurações"
        Me.Configurações.Tag = "Configurações"
        Me.Configurações.ToolTipText = "Configurações de Produto"
        '
        'Inventário
        '
        Me.Inventário.ImageIndex = 39
        Me.Inventário.Name = "Inventário"
        Me.Inventário.Tag = "Inventário"
        Me.Inventário.ToolTipText = "Inventário de Estoque"
        '
        'Etiquetas
        '
        Me.Etiquetas.ImageIndex = 40
        Me.Etiquetas.Name = "Etiquetas"
        Me.Etiquetas.Tag = "Etiquetas"
        Me.Etiquetas.ToolTipText = "Etiquetas"
        '
        'Transferencia
        '
        Me.Transferencia.ImageIndex = 41
        Me.Transferencia.Name = "Transferencia"
        Me.Transferencia.Tag = "Transferencia"
        Me.Transferencia.ToolTipText = "Transferência de estoque entre filiais"
        '
        'EstoqueMinimo
        '
        Me.EstoqueMinimo.ImageIndex = 42
        Me.EstoqueMinimo.Name = "EstoqueMinimo"
        Me.EstoqueMinimo.Tag = "EstoqueMinimo"
        Me.EstoqueMinimo.ToolTipText = "Lista estoque mínimo"
        '
        'Sair
        '
        Me.Sair.ImageIndex = 7
        Me.Sair.Name = "Sair"
        Me.Sair.Tag = "Sair"
        Me.Sair.ToolTipText = "Sair"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Novo (1).png")
        Me.ImageList1.Images.SetKeyName(1, "Check File-52.png")
        Me.ImageList1.Images.SetKeyName(2, "Delete File-52.png")
        Me.ImageList1.Images.SetKeyName(3, "pesquisarlupa.png")
        Me.ImageList1.Images.SetKeyName(4, "Pedido (1).png")
        Me.ImageList1.Images.SetKeyName(5, "Ajuda.ico")
        Me.ImageList1.Images.SetKeyName(6, "Impressora (1).png")
        Me.ImageList1.Images.SetKeyName(7, "Sair (1).png")
        Me.ImageList1.Images.SetKeyName(8, "Agrupar (1).png")
        Me.ImageList1.Images.SetKeyName(9, "Anterio.png")
        Me.ImageList1.Images.SetKeyName(10, "Posterior.png")
        Me.ImageList1.Images.SetKeyName(11, "Primeiro.png")
        Me.ImageList1.Images.SetKeyName(12, "Ultimo.png")
        Me.ImageList1.Images.SetKeyName(13, "Limpar.png")
        Me.ImageList1.Images.SetKeyName(14, "XML (2).png")
        Me.ImageList1.Images.SetKeyName(15, "NFe (2).png")
        Me.ImageList1.Images.SetKeyName(16, "Ferramentas (2).png")
        Me.ImageList1.Images.SetKeyName(17, "Program-Group-icon.png")
        Me.ImageList1.Images.SetKeyName(18, "Services-52.png")
        Me.ImageList1.Images.SetKeyName(19, "Check File-52.png")
        Me.ImageList1.Images.SetKeyName(20, "Delete File-52.png")
        Me.ImageList1.Images.SetKeyName(21, "limpar-52.png")
        Me.ImageList1.Images.SetKeyName(22, "Print-52.png")
        Me.ImageList1.Images.SetKeyName(23, "MS Excel-64.png")
        Me.ImageList1.Images.SetKeyName(24, "procurar Binoculars-52.png")
        Me.ImageList1.Images.SetKeyName(25, "Report Card-52.png")
        Me.ImageList1.Images.SetKeyName(26, "Skip to Start-52.png")
        Me.ImageList1.Images.SetKeyName(27, "End-52.png")
        Me.ImageList1.Images.SetKeyName(28, "Rewind-52.png")
        Me.ImageList1.Images.SetKeyName(29, "Fast Forward-52.png")
        Me.ImageList1.Images.SetKeyName(30, "Exit-52.png")
        Me.ImageList1.Images.SetKeyName(31, "Add File-52.png")
        Me.ImageList1.Images.SetKeyName(32, "Refund 2-52.png")
        Me.ImageList1.Images.SetKeyName(33, "Binoculars-100.png")
        Me.ImageList1.Images.SetKeyName(34, "Binoculars-104.png")
        Me.ImageList1.Images.SetKeyName(35, "$ (1).ico")
        Me.ImageList1.Images.SetKeyName(36, "Confirma (2).png")
        Me.ImageList1.Images.SetKeyName(37, "Excluir (2).png")
        Me.ImageList1.Images.SetKeyName(38, "Setup (2).png")
        Me.ImageList1.Images.SetKeyName(39, "Colobrush-Note-edit.ico")
        Me.ImageList1.Images.SetKeyName(40, "Barras.jpg")
        Me.ImageList1.Images.SetKeyName(41, "torrent-icon (2).png")
        Me.ImageList1.Images.SetKeyName(42, "Verificar (1).ico")
        Me.ImageList1.Images.SetKeyName(43, "cancel-med.png")
        '
        'Entradas
        '
        Me.Entradas.AllowDrop = True
        Me.Entradas.Controls.Add(Me.DataGridViewEntradas)
        Me.Entradas.Location = New System.Drawing.Point(4, 22)
        Me.Entradas.Name = "Entradas"
        Me.Entradas.Size = New System.Drawing.Size(729, 264)
        Me.Entradas.TabIndex = 0
        Me.Entradas.Text = "Entradas"
        Me.Entradas.UseVisualStyleBackColor = True
        '
        'DataGridViewEntradas
        '
        Me.DataGridViewEntradas.AllowUserToAddRows = False
        Me.DataGridViewEntradas.AllowUserToDeleteRows = False
        Me.DataGridViewEntradas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewEntradas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEntradas.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEntradas.Name = "DataGridViewEntradas"
        Me.DataGridViewEntradas.ReadOnly = True
        Me.DataGridViewEntradas.RowHeadersVisible = False
        Me.DataGridViewEntradas.RowTemplate.Height = 30
        Me.DataGridViewEntradas.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewEntradas.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(259, 515)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 16)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "F4-"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(197, 515)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "Excluir"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(283, 515)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "Procurar"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(29, 515)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "Ajuda"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(173, 515)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 16)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "F3-"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(109, 515)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Limpar"
        '
        'Excluir
        '
        Me.Excluir.Name = "Excluir"
        Me.Excluir.Tag = "Excluir"
        Me.Excluir.ToolTipText = "Excluir"
        '
        'CheckBox1
        '
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(8, 179)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "Ativo"
        '
        'CheckBox2
        '
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(88, 177)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(128, 24)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Text = "Não Comissionar"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Estoque)
        Me.TabControl1.Controls.Add(Me.Cadastro)
        Me.TabControl1.Controls.Add(Me.Impostos)
        Me.TabControl1.Controls.Add(Me.Vendas)
        Me.TabControl1.Controls.Add(Me.Compras)
        Me.TabControl1.Controls.Add(Me.Entradas)
        Me.TabControl1.Controls.Add(Me.Ajustes)
        Me.TabControl1.Controls.Add(Me.Reserva)
        Me.TabControl1.Controls.Add(Me.Kardex)
        Me.TabControl1.Controls.Add(Me.TabNotas)
        Me.TabControl1.Controls.Add(Me.Pedidos)
        Me.TabControl1.Controls.Add(Me.Kit)
        Me.TabControl1.Controls.Add(Me.MatPrima)
        Me.TabControl1.Controls.Add(Me.Grade)
        Me.TabControl1.ItemSize = New System.Drawing.Size(50, 18)
        Me.TabControl1.Location = New System.Drawing.Point(4, 157)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(9, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(737, 290)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 7
        '
        'Kardex
        '
        Me.Kardex.Controls.Add(Me.DataGridViewKardex)
        Me.Kardex.Location = New System.Drawing.Point(4, 22)
        Me.Kardex.Name = "Kardex"
        Me.Kardex.Size = New System.Drawing.Size(729, 264)
        Me.Kardex.TabIndex = 8
        Me.Kardex.Text = "Kardex"
        Me.Kardex.UseVisualStyleBackColor = True
        '
        'DataGridViewKardex
        '
        Me.DataGridViewKardex.AllowUserToAddRows = False
        Me.DataGridViewKardex.AllowUserToDeleteRows = False
        Me.DataGridViewKardex.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewKardex.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewKardex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewKardex.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewKardex.Name = "DataGridViewKardex"
        Me.DataGridViewKardex.ReadOnly = True
        Me.DataGridViewKardex.RowHeadersVisible = False
        Me.DataGridViewKardex.RowTemplate.Height = 30
        Me.DataGridViewKardex.RowTemplate.ReadOnly = True
        Me.DataGridViewKardex.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewKardex.TabIndex = 1
        '
        'TabNotas
        '
        Me.TabNotas.Controls.Add(Me.DataGridViewNotas)
        Me.TabNotas.Location = New System.Drawing.Point(4, 22)
        Me.TabNotas.Name = "TabNotas"
        Me.TabNotas.Size = New System.Drawing.Size(729, 264)
        Me.TabNotas.TabIndex = 9
        Me.TabNotas.Text = "Notas"
        Me.TabNotas.UseVisualStyleBackColor = True
        '
        'DataGridViewNotas
        '
        Me.DataGridViewNotas.AllowUserToAddRows = False
        Me.DataGridViewNotas.AllowUserToDeleteRows = False
        Me.DataGridViewNotas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewNotas.BackgroundColor = System.Drawing.Color.DarkGray
        Me.DataGridViewNotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNotas.Location = New System.Drawing.Point(8, 8)
        Me.DataGridViewNotas.Name = "DataGridViewNotas"
        Me.DataGridViewNotas.ReadOnly = True
        Me.DataGridViewNotas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridViewNotas.RowHeadersVisible = False
        Me.DataGridViewNotas.RowTemplate.Height = 30
        Me.DataGridViewNotas.Size = New System.Drawing.Size(729, 264)
        Me.DataGridViewNotas.TabIndex = 1
        '
        'Pedidos
        '
        Me.Pedidos.Controls.Add(Me.DataGridViewPedidos)
        Me.Pedidos.Location = New System.Drawing.Point(4, 22)
        Me.Pedidos.Name = "Pedidos"
        Me.Pedidos.Padding = New System.Windows.Forms.Padding(3)
        Me.Pedidos.Size = New System.Drawing.Size(729, 264)
        Me.Pedidos.TabIndex = 10
        Me.Pedidos.Text = "Pedidos"
        Me.Pedidos.UseVisualStyleBackColor = True
        '
        'DataGridViewPedidos
        '
        Me.DataGridViewPedidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewPedidos.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewPedidos.Name = "DataGridViewPedidos"
        Me.DataGridViewPedidos.RowHeadersVisible = False
        Me.DataGridViewPedidos.Size = New System.Drawing.Size(723, 258)
        Me.DataGridViewPedidos.TabIndex = 0
        '
        'Kit
        '
        Me.Kit.Controls.Add(Me.SomaKit)
        Me.Kit.Controls.Add(Me.DataGridViewKit)
        Me.Kit.Location = New System.Drawing.Point(4, 22)
        Me.Kit.Name = "Kit"
        Me.Kit.Padding = New System.Windows.Forms.Padding(3)
        Me.Kit.Size = New System.Drawing.Size(729, 264)
        Me.Kit.TabIndex = 11
        Me.Kit.Text = "Kit"
        Me.Kit.UseVisualStyleBackColor = True
        '
        'SomaKit
        '
        Me.SomaKit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SomaKit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SomaKit.ForeColor = System.Drawing.Color.Blue
        Me.SomaKit.Location = New System.Drawing.Point(527, 241)
        Me.SomaKit.Name = "SomaKit"
        Me.SomaKit.Size = New System.Drawing.Size(197, 23)
        Me.SomaKit.TabIndex = 108
        Me.SomaKit.Text = "Complemento"
        Me.SomaKit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewKit
        '
        Me.DataGridViewKit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewKit.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewKit.Name = "DataGridViewKit"
        Me.DataGridViewKit.ReadOnly = True
        Me.DataGridViewKit.RowHeadersVisible = False
        Me.DataGridViewKit.Size = New System.Drawing.Size(729, 238)
        Me.DataGridViewKit.TabIndex = 0
        '
        'MatPrima
        '
        Me.MatPrima.Controls.Add(Me.DataGridViewMatPrima)
        Me.MatPrima.Location = New System.Drawing.Point(4, 22)
        Me.MatPrima.Name = "MatPrima"
        Me.MatPrima.Padding = New System.Windows.Forms.Padding(3)
        Me.MatPrima.Size = New System.Drawing.Size(729, 264)
        Me.MatPrima.TabIndex = 12
        Me.MatPrima.Text = "Mat.Prima"
        Me.MatPrima.UseVisualStyleBackColor = True
        '
        'DataGridViewMatPrima
        '
        Me.DataGridViewMatPrima.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMatPrima.Location = New System.Drawing.Point(0, 3)
        Me.DataGridViewMatPrima.Name = "DataGridViewMatPrima"
        Me.DataGridViewMatPrima.ReadOnly = True
        Me.DataGridViewMatPrima.RowHeadersVisible = False
        Me.DataGridViewMatPrima.Size = New System.Drawing.Size(729, 248)
        Me.DataGridViewMatPrima.TabIndex = 1
        '
        'Grade
        '
        Me.Grade.Controls.Add(Me.Button7)
        Me.Grade.Controls.Add(Me.DataGridViewGrade)
        Me.Grade.Location = New System.Drawing.Point(4, 22)
        Me.Grade.Name = "Grade"
        Me.Grade.Padding = New System.Windows.Forms.Padding(3)
        Me.Grade.Size = New System.Drawing.Size(729, 264)
        Me.Grade.TabIndex = 13
        Me.Grade.Text = "Grade"
        Me.Grade.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Location = New System.Drawing.Point(8, 235)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(111, 23)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Preço Site"
        Me.ToolTip1.SetToolTip(Me.Button7, "Atualiz todos os preços de acordo com o preço Site")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DataGridViewGrade
        '
        Me.DataGridViewGrade.AllowUserToAddRows = False
        Me.DataGridViewGrade.AllowUserToDeleteRows = False
        Me.DataGridViewGrade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewGrade.BackgroundColor = System.Drawing.Color.DarkGray
        Me.DataGridViewGrade.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGrade.Location = New System.Drawing.Point(8, 8)
        Me.DataGridViewGrade.Name = "DataGridViewGrade"
        Me.DataGridViewGrade.ReadOnly = True
        Me.DataGridViewGrade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridViewGrade.RowHeadersVisible = False
        Me.DataGridViewGrade.RowTemplate.Height = 30
        Me.DataGridViewGrade.Size = New System.Drawing.Size(712, 224)
        Me.DataGridViewGrade.TabIndex = 2
        '
        'PrimeiroRegistro
        '
        Me.PrimeiroRegistro.Name = "PrimeiroRegistro"
        Me.PrimeiroRegistro.Tag = "PrimeiroRegistro"
        Me.PrimeiroRegistro.ToolTipText = "Ir Para o primeiro produto"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(85, 515)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "F2-"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(5, 433)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(213, 34)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "Observações"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(5, 515)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "F1-"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox6.Controls.Add(Me.txtCódigoSite)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.txtSKU)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.Copiar)
        Me.GroupBox6.Controls.Add(Me.txtReduzida)
        Me.GroupBox6.Controls.Add(Me.txtReferencia)
        Me.GroupBox6.Controls.Add(Me.txtCodBarras)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.txtComplemento)
        Me.GroupBox6.Controls.Add(Me.txtDescricao)
        Me.GroupBox6.Controls.Add(Me.txtCodigo)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 61)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(729, 90)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'txtCódigoSite
        '
        Me.txtCódigoSite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCódigoSite.Location = New System.Drawing.Point(636, 58)
        Me.txtCódigoSite.MaxLength = 35
        Me.txtCódigoSite.Name = "txtCódigoSite"
        Me.txtCódigoSite.Size = New System.Drawing.Size(49, 20)
        Me.txtCódigoSite.TabIndex = 117
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.Color.Blue
        Me.Label90.Location = New System.Drawing.Point(619, 63)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(53, 12)
        Me.Label90.TabIndex = 116
        Me.Label90.Text = "ID"
        '
        'txtSKU
        '
        Me.txtSKU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSKU.Location = New System.Drawing.Point(516, 58)
        Me.txtSKU.MaxLength = 35
        Me.txtSKU.Name = "txtSKU"
        Me.txtSKU.Size = New System.Drawing.Size(85, 20)
        Me.txtSKU.TabIndex = 6
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(433, 63)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(53, 12)
        Me.Label81.TabIndex = 115
        Me.Label81.Text = "SKU"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(692, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 25)
        Me.Button3.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.Button3, "Gerar Código Barras Interno")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Copiar
        '
        Me.Copiar.Image = CType(resources.GetObject("Copiar.Image"), System.Drawing.Image)
        Me.Copiar.Location = New System.Drawing.Point(692, 28)
        Me.Copiar.Name = "Copiar"
        Me.Copiar.Size = New System.Drawing.Size(32, 30)
        Me.Copiar.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.Copiar, "Clonar Produto ")
        Me.Copiar.UseVisualStyleBackColor = True
        '
        'txtReduzida
        '
        Me.txtReduzida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReduzida.Location = New System.Drawing.Point(516, 34)
        Me.txtReduzida.MaxLength = 50
        Me.txtReduzida.Name = "txtReduzida"
        Me.txtReduzida.Size = New System.Drawing.Size(170, 20)
        Me.txtReduzida.TabIndex = 4
        '
        'txtReferencia
        '
        Me.txtReferencia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReferencia.Location = New System.Drawing.Point(197, 10)
        Me.txtReferencia.MaxLength = 35
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(230, 20)
        Me.txtReferencia.TabIndex = 1
        '
        'txtCodBarras
        '
        Me.txtCodBarras.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodBarras.Location = New System.Drawing.Point(516, 10)
        Me.txtCodBarras.MaxLength = 50
        Me.txtCodBarras.Name = "txtCodBarras"
        Me.txtCodBarras.Size = New System.Drawing.Size(169, 20)
        Me.txtCodBarras.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(129, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Referência"
        '
        'txtComplemento
        '
        Me.txtComplemento.Location = New System.Drawing.Point(73, 58)
        Me.txtComplemento.MaxLength = 65
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Size = New System.Drawing.Size(354, 20)
        Me.txtComplemento.TabIndex = 5
        '
        'txtDescricao
        '
        Me.txtDescricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescricao.Location = New System.Drawing.Point(73, 34)
        Me.txtDescricao.MaxLength = 65
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(354, 20)
        Me.txtDescricao.TabIndex = 3
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(73, 10)
        Me.txtCodigo.MaxLength = 5
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(50, 20)
        Me.txtCodigo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(1, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Código"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(1, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Descrição"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(1, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Complemento"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(433, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Reduzida"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(433, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 14)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "Código Barras"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'comboEmpresas
        '
        Me.comboEmpresas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboEmpresas.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboEmpresas.FormattingEnabled = True
        Me.comboEmpresas.Location = New System.Drawing.Point(746, 0)
        Me.comboEmpresas.Name = "comboEmpresas"
        Me.comboEmpresas.Size = New System.Drawing.Size(235, 32)
        Me.comboEmpresas.TabIndex = 98
        Me.comboEmpresas.Visible = False
        '
        'textbox1
        '
        Me.textbox1.AutoSize = True
        Me.textbox1.Location = New System.Drawing.Point(623, 47)
        Me.textbox1.Name = "textbox1"
        Me.textbox1.Size = New System.Drawing.Size(45, 13)
        Me.textbox1.TabIndex = 99
        Me.textbox1.Text = "Label17"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(850, 294)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 29)
        Me.Button4.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.Button4, "Abrir Imagem")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LocalizarFigura
        '
        Me.LocalizarFigura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocalizarFigura.Image = CType(resources.GetObject("LocalizarFigura.Image"), System.Drawing.Image)
        Me.LocalizarFigura.Location = New System.Drawing.Point(897, 294)
        Me.LocalizarFigura.Name = "LocalizarFigura"
        Me.LocalizarFigura.Size = New System.Drawing.Size(37, 29)
        Me.LocalizarFigura.TabIndex = 10
        Me.LocalizarFigura.TabStop = False
        Me.LocalizarFigura.Text = " "
        Me.ToolTip1.SetToolTip(Me.LocalizarFigura, "Localizar Imagem")
        Me.LocalizarFigura.UseVisualStyleBackColor = True
        '
        'btAtualizacoes
        '
        Me.btAtualizacoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btAtualizacoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAtualizacoes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btAtualizacoes.Image = CType(resources.GetObject("btAtualizacoes.Image"), System.Drawing.Image)
        Me.btAtualizacoes.Location = New System.Drawing.Point(869, 364)
        Me.btAtualizacoes.Name = "btAtualizacoes"
        Me.btAtualizacoes.Size = New System.Drawing.Size(111, 64)
        Me.btAtualizacoes.TabIndex = 12
        Me.btAtualizacoes.Text = "Atualizações"
        Me.btAtualizacoes.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btGraficos
        '
        Me.btGraficos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btGraficos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGraficos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btGraficos.Image = CType(resources.GetObject("btGraficos.Image"), System.Drawing.Image)
        Me.btGraficos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btGraficos.Location = New System.Drawing.Point(746, 364)
        Me.btGraficos.Name = "btGraficos"
        Me.btGraficos.Size = New System.Drawing.Size(117, 64)
        Me.btGraficos.TabIndex = 11
        Me.btGraficos.Text = "Gráficos"
        Me.btGraficos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtCBenef
        '
        Me.txtCBenef.Location = New System.Drawing.Point(484, 49)
        Me.txtCBenef.MaxLength = 8
        Me.txtCBenef.Name = "txtCBenef"
        Me.txtCBenef.Size = New System.Drawing.Size(84, 20)
        Me.txtCBenef.TabIndex = 27
        '
        'Label100
        '
        Me.Label100.ForeColor = System.Drawing.Color.Blue
        Me.Label100.Location = New System.Drawing.Point(432, 54)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(83, 12)
        Me.Label100.TabIndex = 26
        Me.Label100.Text = "CBenef."
        '
        'CatalogoProdutos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(990, 540)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.textbox1)
        Me.Controls.Add(Me.comboEmpresas)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.LocalizarFigura)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtFigura)
        Me.Controls.Add(Me.btAtualizacoes)
        Me.Controls.Add(Me.btGraficos)
        Me.Controls.Add(Me.txtObservacoes)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label23)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CatalogoProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produtos"
        Me.Impostos.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Compras.ResumeLayout(False)
        CType(Me.DataGridViewCompras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Reserva.ResumeLayout(False)
        CType(Me.DataGridViewReserva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ajustes.ResumeLayout(False)
        CType(Me.DataGridViewAjuste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vendas.ResumeLayout(False)
        CType(Me.DataGridViewMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cadastro.ResumeLayout(False)
        Me.Cadastro.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Estoque.ResumeLayout(False)
        Me.Estoque.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Entradas.ResumeLayout(False)
        CType(Me.DataGridViewEntradas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Kardex.ResumeLayout(False)
        CType(Me.DataGridViewKardex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNotas.ResumeLayout(False)
        CType(Me.DataGridViewNotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pedidos.ResumeLayout(False)
        CType(Me.DataGridViewPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Kit.ResumeLayout(False)
        CType(Me.DataGridViewKit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MatPrima.ResumeLayout(False)
        CType(Me.DataGridViewMatPrima, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grade.ResumeLayout(False)
        CType(Me.DataGridViewGrade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
