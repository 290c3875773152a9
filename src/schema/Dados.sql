-- The company's database (Jet .mdb or SQL Server catalog), as the program's SQL and Model.Produtos name it.
CREATE TABLE produtos (
  estoque_codigo TEXT COLLATE NOCASE, estoque_referência TEXT COLLATE NOCASE, estoque_descrição TEXT COLLATE NOCASE,
  estoque_descrição2 TEXT COLLATE NOCASE, estoque_DescrReduzida TEXT COLLATE NOCASE, estoque_CodBarras TEXT COLLATE NOCASE,
  SKU TEXT COLLATE NOCASE, Estoque_Anterior DECIMAL, Entradas DECIMAL, Saídas DECIMAL, estoque_reserva DECIMAL,
  estoque_minimo DECIMAL, estoque_pedido DECIMAL, estoque_custoMédio DECIMAL, estoque_CustoReposição DECIMAL,
  estoque_avista DECIMAL, estoque_tabela DECIMAL, estoque_promocao DECIMAL, estoque_desconto DECIMAL,
  estoque_clafiscal TEXT COLLATE NOCASE, estoque_pesoliq DECIMAL, estoque_pesobru DECIMAL, estoque_unidade TEXT COLLATE NOCASE,
  estoque_codfor TEXT COLLATE NOCASE, estoque_ultdata DATETIME, estoque_ultqte DECIMAL, estoque_ultcusto DECIMAL,
  estoque_ultprazo TEXT COLLATE NOCASE, estoque_linha INT, estoque_setor INT, estoque_marca INT, estoque_local INT,
  estoque_figura TEXT COLLATE NOCASE, estoque_memo TEXT COLLATE NOCASE, estoque_icms DECIMAL, estoque_Cadastro DATETIME,
  estoque_UltVenda DATETIME, estoque_margem DECIMAL, estoque_margem2 DECIMAL, estoque_margem3 DECIMAL,
  estoque_grade BIT, estoque_ativo BIT, Moeda INT, TipoProduto INT, SitTributária TEXT COLLATE NOCASE,
  decimais TEXT COLLATE NOCASE, comissionar BIT, BaixaEstoque BIT, IcmsBaseCalc DECIMAL, SubstTributária BIT,
  CodSubstTributária TEXT COLLATE NOCASE, SubstMargem TEXT COLLATE NOCASE, ModalBCIcms TEXT COLLATE NOCASE,
  ModalBCIcmsSubst TEXT COLLATE NOCASE, SitTribIpi TEXT COLLATE NOCASE, CodEnquadIPi TEXT COLLATE NOCASE,
  IcmsSubsTTrib DECIMAL, cfop TEXT COLLATE NOCASE, NCM TEXT COLLATE NOCASE, cest TEXT COLLATE NOCASE, Percomissao DECIMAL,
  CSTPis TEXT COLLATE NOCASE, CSTCofins TEXT COLLATE NOCASE, ICMSCompra DECIMAL, Tributo DECIMAL, TributoST DECIMAL,
  PreçoSite DECIMAL, DesctoMaximo DECIMAL, Pacote DECIMAL, Cubagem DECIMAL, Altura DECIMAL, Largura DECIMAL,
  Comprimento DECIMAL, TipoValidade TEXT COLLATE NOCASE, ValidadeDias INT, TempoReposição TEXT COLLATE NOCASE,
  comprar TEXT COLLATE NOCASE, Combustível TEXT COLLATE NOCASE, DescANP TEXT COLLATE NOCASE,
  CodBarrasCaixa TEXT COLLATE NOCASE, CodBarrasCaixaQtde DECIMAL, Cor TEXT COLLATE NOCASE, Tamanho TEXT COLLATE NOCASE,
  Modelo TEXT COLLATE NOCASE, Composição TEXT COLLATE NOCASE, Validade TEXT COLLATE NOCASE, CódigoSite TEXT COLLATE NOCASE,
  TipoDespesa TEXT COLLATE NOCASE, CentroCusto TEXT COLLATE NOCASE, CBenef TEXT COLLATE NOCASE,
  IBS_CST TEXT COLLATE NOCASE, IBS_cClassTrib TEXT COLLATE NOCASE, IBS_AliqIBS DECIMAL, IBS_AliqCBS DECIMAL);
CREATE INDEX código ON produtos (estoque_codigo);
CREATE TABLE movimento (lançamento INTEGER PRIMARY KEY, CodPro TEXT COLLATE NOCASE, Data DATETIME, Hora DATETIME,
  referência TEXT COLLATE NOCASE, tipo TEXT COLLATE NOCASE, CliFor INT, cliente TEXT COLLATE NOCASE, NumDoc TEXT COLLATE NOCASE,
  qte DOUBLE, qteAnterior DECIMAL, Custo DECIMAL, ValUnitário DECIMAL, desconto DECIMAL, acrescimo DECIMAL,
  atualizado TEXT COLLATE NOCASE, vendedor INT);
CREATE TABLE linha (linha_codigo INTEGER PRIMARY KEY, linha_descricao TEXT COLLATE NOCASE);
CREATE TABLE setor (setor_codigo INTEGER PRIMARY KEY, setor_descricao TEXT COLLATE NOCASE);
CREATE TABLE marca (código INTEGER PRIMARY KEY, marca TEXT COLLATE NOCASE);
CREATE TABLE localização (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE unidade (unidade_codigo INTEGER PRIMARY KEY, unidade_descricao TEXT COLLATE NOCASE);
CREATE TABLE moedas (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE tipoproduto (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE [centro de custo] (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE icms (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE clafiscal (codigo INTEGER PRIMARY KEY, descricao TEXT COLLATE NOCASE);
CREATE TABLE PlanoContas (código INTEGER PRIMARY KEY, apelido TEXT COLLATE NOCASE, tipo TEXT COLLATE NOCASE);
-- Service names that FrmServiços offers (FrmTiposServiços keeps them).
CREATE TABLE tiposervicos (código INTEGER PRIMARY KEY, descrição TEXT COLLATE NOCASE);
CREATE TABLE servicos (codpro TEXT COLLATE NOCASE, Servico TEXT COLLATE NOCASE, Valor1 DECIMAL, Valor2 DECIMAL,
  Valor3 DECIMAL, obs TEXT COLLATE NOCASE, UltimaAlteração DATETIME);
CREATE TABLE fornecedores (forn_codigo INTEGER PRIMARY KEY, forn_razao TEXT COLLATE NOCASE);
-- Purchase orders: the product's quantity still to come is Quantidade - QtdeRecebida.
CREATE TABLE compras (Número INTEGER PRIMARY KEY, DataPedido DATETIME, codfor INT, comprador TEXT COLLATE NOCASE,
  Obs TEXT COLLATE NOCASE);
CREATE TABLE compras2 (número INT, codproduto TEXT COLLATE NOCASE, DataEntrega DATETIME, Quantidade DECIMAL,
  QtdeRecebida DECIMAL, UN TEXT COLLATE NOCASE, Valor DECIMAL, ValIpi DECIMAL, IcmsSubst DECIMAL);
CREATE TABLE Itens_in (DataEntrada DATETIME, codfor INT, NFiscal TEXT COLLATE NOCASE, coditem TEXT COLLATE NOCASE,
  Qte DECIMAL, Unitário DECIMAL, totitem DECIMAL, Pericm DECIMAL, ValIcms DECIMAL, peripi DECIMAL, valipi DECIMAL,
  BaseIcmsSubst DECIMAL, ValorIcmsSubst DECIMAL, SitTributária TEXT COLLATE NOCASE, CFOP TEXT COLLATE NOCASE,
  flag TEXT COLLATE NOCASE);
CREATE TABLE ajuste (lançamento INTEGER PRIMARY KEY, código TEXT COLLATE NOCASE, Data DATETIME, Anterior DECIMAL,
  qte DECIMAL, Obs TEXT COLLATE NOCASE);
-- Customer orders by product; situação is 'Aberto', 'Reserva' or 'Galpão'.
CREATE TABLE pedidos (número INT, data DATETIME, codpro TEXT COLLATE NOCASE, qte DECIMAL, situação TEXT COLLATE NOCASE);
CREATE TABLE usuario (idusuario INTEGER PRIMARY KEY, usuario TEXT COLLATE NOCASE, senha TEXT);
CREATE TABLE funcao (idfuncao INTEGER PRIMARY KEY, descricao TEXT COLLATE NOCASE);
CREATE TABLE permissao (idusuario INT, idfuncao INT, alteracao BIT, exclusao BIT, consulta BIT);
