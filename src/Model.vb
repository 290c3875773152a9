Namespace Model
    ''' <summary>Um registro da tabela produtos; cada propriedade tem o nome de uma coluna.</summary>
    Public Class Produtos
        ''' <summary>
        ''' Each property is auto-implemented with no checks, so until it is set a String is
        ''' Nothing, a Decimal or Integer 0, a Boolean False and a Date #1/1/0001#.
        ''' </summary>
        Public Property estoque_codigo As String
        Public Property estoque_descrição As String
        Public Property estoque_referência As String
        Public Property SKU As String
        Public Property estoque_CodBarras As String
        Public Property estoque_descrição2 As String
        Public Property estoque_DescrReduzida As String
        ''' <summary>
        ''' estoque_ultqte is text, as it is in ProdutosDataTable of emp01DataSet, so it has to be
        ''' converted before any arithmetic.
        ''' </summary>
        Public Property estoque_ultqte As String
        Public Property TipoDespesa As String
        Public Property CentroCusto As String
        Public Property CBenef As String
        Public Property estoque_memo As String
        Public Property cfop As String
        Public Property cest As String
        Public Property estoque_figura As String
        ''' <summary>
        ''' A Boolean cannot hold DBNull; ProdutosDataTable also types estoque_grade as Boolean.
        ''' </summary>
        Public Property estoque_grade As Boolean
        Public Property Combustível As String
        Public Property DescANP As String
        Public Property ValidadeDias As String
        Public Property TempoReposição As String
        Public Property comprar As String
        Public Property estoque_unidade As String
        Public Property CodBarrasCaixa As String
        Public Property CodBarrasCaixaQtde As String
        Public Property CSTPis As String
        Public Property CSTCofins As String
        Public Property SitTribIpi As String
        Public Property Cor As String
        Public Property Tamanho As String
        Public Property Modelo As String
        Public Property Composição As String
        Public Property Validade As String
        Public Property CódigoSite As String
        ''' <summary>
        ''' The IBS_ values, rates included, are strings, so a decimal-comma text such as "12,5" is
        ''' not a number until converted.
        ''' </summary>
        Public Property IBS_cClassTrib As String
        Public Property IBS_CST As String
        Public Property IBS_AliqIBS As String
        Public Property IBS_AliqCBS As String
        ''' <summary>
        ''' From here through estoque_margem3 the values are Decimal, and assigning DBNull.Value to
        ''' one throws InvalidCastException, so a null column has to become 0 or be skipped when the
        ''' object is filled.
        ''' </summary>
        Public Property estoque_avista As Decimal
        Public Property estoque_tabela As Decimal
        Public Property estoque_promocao As Decimal
        Public Property estoque_desconto As Decimal
        Public Property estoque_icms As Decimal
        Public Property Percomissao As Decimal
        Public Property estoque_custoMédio As Decimal
        Public Property estoque_CustoReposição As Decimal
        Public Property estoque_ultcusto As Decimal
        ''' <summary>
        ''' Estoque_Anterior, entradas and Saídas are the parts of the stock that procuraprodutos
        ''' computes in SQL as estoque_anterior+entradas-saídas: 10 + 5 - 3 gives 12.
        ''' </summary>
        Public Property Estoque_Anterior As Decimal
        Public Property entradas As Decimal
        Public Property Saídas As Decimal
        Public Property tributo As Decimal
        Public Property tributoST As Decimal
        Public Property Altura As Decimal
        Public Property Largura As Decimal
        Public Property Comprimento As Decimal
        Public Property ICMSCompra As Decimal
        Public Property estoque_margem As Decimal
        Public Property estoque_margem2 As Decimal
        Public Property estoque_margem3 As Decimal
        Public Property estoque_linha As Integer
        Public Property estoque_setor As Integer
        Public Property estoque_marca As Integer
        Public Property estoque_local As Integer
        Public Property Moeda As Integer
        Public Property TipoProduto As Integer
        ''' <summary>
        ''' A Date cannot be null, unlike estoque_Cadastro below, which as Object can also hold
        ''' DBNull.
        ''' </summary>
        Public Property estoque_UltVenda As Date
        ''' <summary>
        ''' The Object properties from here on accept any value, DBNull included, with no
        ''' conversion; ProdutosDataTable types several of these columns (SubstTributária and
        ''' estoque_ativo as Boolean, estoque_minimo as Decimal, NCM as String), so code reading
        ''' them here must convert them itself.
        ''' </summary>
        Public Property SubstTributária As Object
        Public Property SitTributária As Object
        Public Property estoque_Cadastro As Object
        Public Property Pacote As Object
        Public Property estoque_pesoliq As Object
        Public Property estoque_reserva As Object
        Public Property estoque_minimo As Object
        Public Property estoque_codfor As Object
        Public Property SubstMargem As Object
        Public Property IcmsSubsTTrib As Object
        Public Property NCM As Object
        Public Property IcmsBaseCalc As Object
        Public Property PreçoSite As Object
        Public Property estoque_ativo As Object
        Public Property comissionar As Object
        Public Property Cubagem As Object
        Public Property TipoValidade As Object
        Public Property DesctoMaximo As Object
    End Class

    ''' <summary>Um registro da tabela empresa de Empresa.mdb.</summary>
    Public Class Empresa
        Public Property Código As String
        Public Property NomeDaEmpresa As String
        Public Property Fantasia As String
        ''' <summary>
        ''' Fantasia and NomeFantasia are separate properties; setting one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property NomeFantasia As String
        Public Property j As String
        Public Property Regime As String
        Public Property TipoBcoDados As String
        Public Property TipoDataSQL As String
        Public Property BancoDeDados As String
        Public Property Usuario As String
        ''' <summary>
        ''' Senha keeps the password as it is stored; CripSenha in Modulo returns it unchanged.
        ''' </summary>
        Public Property Senha As String
        Public Property NomeDoBanco As String
        Public Property Servidor As String
        Public Property Endereço As String
        Public Property Numero As String
        Public Property Bairro As String
        Public Property Cidade As String
        Public Property Estado As String
        Public Property Cep As String
        Public Property Fone As String
        Public Property EndEntrega As Object
    End Class

    ''' <summary>
    ''' ModelLinha, ModelSetor and Marcas declare no members, so an instance carries no data.
    ''' </summary>
    Public Class ModelLinha
    End Class
    Public Class ModelSetor
    End Class
    Public Class Marcas
    End Class
End Namespace
