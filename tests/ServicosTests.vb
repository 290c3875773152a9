Imports System.Reflection
Imports Produtos

''' <summary>
''' These xUnit tests open FrmServiços through the catalog and drive it by its controls and private
''' handlers. Each test then checks the grid or the database file. xUnit builds a new instance for
''' each test, so Banco and Dispose belong to that test alone.
''' </summary>
Public Class ServicosTests
    Implements IDisposable
    ''' <summary>
    ''' This is the path of the company database that Abrir builds. Precos and the row counts read
    ''' it, so Abrir must run first.
    ''' </summary>
    Private Banco As String

    ''' <summary>Company 1 with two products and their services; FrmServiços opened on product 00001 from the main window's toolbar.</summary>
    Private Function Abrir(Optional sql As Boolean = False) As FrmServiços
        ' NovaLoja deletes and recreates the database files, so rows from an earlier test never
        ' carry over.
        Banco = NovaLoja(sql)
        Ler(Banco, "insert into produtos (estoque_codigo, estoque_descrição) values ('00001', 'Geladeira'), ('00002', 'Fogão')")
        Ler(Banco, "insert into tiposervicos values (1, 'Instalação'), (2, 'Entrega')")
        ' Product 00001 gets two services and 00002 gets one. The form opened on 00001 therefore
        ' shows two rows until CheckExibir shows all three.
        Ler(Banco, "insert into servicos values ('00001', 'Instalação', 120, 110, 100, ' ', '2024-01-10'), ('00001', 'Entrega', 50, 45, 40, ' ', '2024-01-10'), ('00002', 'Instalação', 80, 75, 70, ' ', '2024-01-10')")
        Dim c = InicioTests.AbrirCatalogo()
        c.txtCodigo.Text = "00001"
        c.txtDescricao.Text = "Geladeira"
        ' The form is opened by calling the toolbar handler with the Serviços button as the
        ' clicked button.
        Evento(c, "ToolBar1_ButtonClick", New ToolBarButtonClickEventArgs(c.Serviços))
        c.Hide()
        ' Single throws if no FrmServiços is open or if more than one is open. Dispose closes
        ' every one of them after each test.
        Return Application.OpenForms.OfType(Of FrmServiços).Single
    End Function

    <Fact>
    Public Sub AbreComServicosDoProdutoNomesEClassificacao()
        Dim f = Abrir()
        Assert.Equal({"Entrega", "Instalação"}, f.ComboBoxServiços.Items.Cast(Of String))
        Assert.Equal({"Produto", "Descrição do Produto", "Serviço"}, f.ComboClassificar.Items.Cast(Of String))
        ' The rows are sorted before comparing because this test doesn't fix the grid order. Cells
        ' 2 and 3 hold the service and the first price, shown with two comma decimals, as in
        ' "50,00".
        Assert.Equal({"Entrega 50,00", "Instalação 120,00"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value & " " & r.Cells(3).Value).OrderBy(Function(x) x))
        Assert.Equal("2 Registros.", f.Label10.Text)
    End Sub

    <Fact>
    Public Sub FiltraClassificaExibeTodosESeleciona()
        Dim f = Abrir()
        ' Classifying by service puts Entrega before Instalação.
        f.ComboClassificar.SelectedItem = "Serviço"
        Assert.Equal({"Entrega", "Instalação"}, Coluna(f, 2))
        f.CheckExibir.Checked = True
        Assert.Equal(3, f.DataGridView1.RowCount)
        f.TxtFiltroProduto.Text = "fog"
        ' ChrW(13) is Enter. The product filter applies on this KeyPress, while the service filter
        ' applies through Button3.
        Evento(f, "TxtFiltroProduto_KeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal({"00002"}, Coluna(f, 0))
        f.TxtFiltroProduto.Text = ""
        f.TxtFiltroServiço.Text = "inst"
        f.Button3.PerformClick()
        ' The lowercase "fog" and "inst" match "Fogão" and "Instalação", so the filters are
        ' expected to ignore case.
        Assert.Equal({"00001", "00002"}, Coluna(f, 0))
        f.CheckAlterarTodos.Checked = True
        Assert.Equal(2, f.DataGridView1.SelectedRows.Count)
        f.CheckBox1.Checked = True
        f.CheckBox1.Checked = False
        ' Checking and then unchecking CheckBox1 leaves no row selected, even after
        ' CheckAlterarTodos selected both.
        Assert.Equal(0, f.DataGridView1.SelectedRows.Count)
        f.Button4.PerformClick()
        Assert.Equal(3, f.DataGridView1.RowCount)
    End Sub

    <Fact>
    Public Sub IncluiServicoEAvisaOQueFalta()
        Dim f = Abrir()
        Using c As New Caixas(DialogResult.Yes)
            f.ComboBoxServiços.Text = "Garantia"
            f.TxtPreço1.Text = "10,50" : f.TxtPreço2.Text = "9" : f.TxtPreço3.Text = "8"
            f.Button1.PerformClick()
            ' Precos joins the stored values with ";", so "10,50" reads back as "10,5".
            Assert.Equal("10,5;9;8", Precos("00001", "Garantia"))
            Assert.Equal(3, f.DataGridView1.RowCount)
            f.ComboBoxServiços.Text = "Garantia"
            f.Button1.PerformClick()
            f.TxtPreço3.Text = ""
            f.Button1.PerformClick()
            f.TxtPreço3.Text = "8"
            f.ComboBoxServiços.Text = ""
            f.IncluirNovoServiço()
            f.ComboBoxServiços.Text = "Entrega"
            f.TxtCodpro.Text = ""
            f.IncluirNovoServiço()
            ' The list traces the five calls in order. The repeated Garantia asks again and then
            ' reports that it exists. The empty third price, the empty service and the empty
            ' product code each stop before any question is asked.
            Assert.Equal({"Deseja Incluir Novo Serviço Para Este Produto?", "Deseja Incluir Novo Serviço Para Este Produto?", "Atenção! Este Serviço Já Existe Para Este Produto.",
                          "Favor Informar Preços do Serviço.", "Favor Selecionar Serviço Para Este Produto.", "Favor Selecionar Produto."}, c.Textos)
        End Using
        ' Four rows means only the first Garantia was inserted.
        Assert.Equal(4, Ler(Banco, "select * from servicos").Rows.Count)
    End Sub

    <Fact>
    Public Sub AtualizaPrecosDasLinhasSelecionadas()
        Dim f = Abrir()
        f.ComboClassificar.SelectedItem = "Serviço"
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
        Evento(f, "DataGridView1_CellDoubleClick", New DataGridViewCellEventArgs(0, 1))
        ' After sorting, row 1 is Instalação of 00001. Double-clicking it loads its prices and
        ' copies its service into the service filter.
        Assert.Equal("120,00 Instalação", f.TxtPreço1.Text & " " & f.TxtFiltroServiço.Text)
        f.TxtPreço1.Text = "1" : f.TxtPreço3.Text = "3,5"
        f.ComboBoxServiços.Text = "Garantia"
        Using c As New Caixas(DialogResult.No)
            f.Button1.PerformClick() ' the grid, filtered by the row's service, has one row now
        End Using
        ' With No answered, nothing is added. Only the selected row changes: price 1 becomes 1,
        ' price 2 keeps the loaded 110, and price 3 becomes 3,5.
        Assert.Equal("1;110;3,5", Precos("00001", "Instalação"))
        Assert.Equal("50;45;40", Precos("00001", "Entrega"))
        Assert.Equal("80;75;70", Precos("00002", "Instalação"))
        Assert.Equal(3, Ler(Banco, "select * from servicos").Rows.Count)
    End Sub

    <Fact>
    Public Sub ReajustaPrecosPorPercentual()
        Dim f = Abrir()
        ' In the default order, row 1 is Entrega of 00001, as the prices checked below show.
        f.DataGridView1.Rows(1).Selected = True
        f.txtPerc1.Text = "10" : f.txtPerc2.Text = "" : f.txtPerc3.Text = "-10"
        Using c As New Caixas(DialogResult.Yes)
            f.Button8.PerformClick()
            Assert.Equal("Operação concluída.", c.Textos.Last)
        End Using
        ' Worked numbers: 50 + 10% = 55, the empty second percentage leaves 45 unchanged, and 40 −
        ' 10% = 36. The unselected Instalação row keeps its prices.
        Assert.Equal("55;45;36", Precos("00001", "Entrega"))
        Assert.Equal("120;110;100", Precos("00001", "Instalação"))
        f.Button9.PerformClick()
        Assert.Equal("", f.txtPerc1.Text & f.txtPerc3.Text)
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub ExcluiComDel(sql As Boolean)
        Dim f = Abrir(sql)
        f.DataGridView1.Rows(1).Selected = True
        Using c As New Caixas(DialogResult.Yes)
            Evento(f, "DataGridView1_KeyDown", New KeyEventArgs(Keys.Delete))
            ' The confirmation names the product description and the service of the selected row.
            Assert.Equal({"Excluir serviço: Geladeira - Entrega ?", "Registro excluido."}, c.Textos)
        End Using
        Assert.Equal({"Instalação"}, Coluna(f, 2))
        Assert.Equal(2, Ler(Banco, "select * from servicos").Rows.Count)
        ' Only the last line of LOGProdutos.dat is checked, so the delete must be the last
        ' statement logged.
        Assert.EndsWith(If(sql, " delete  from", " delete * from") & " servicos where codpro=? and servico =?", File.ReadAllLines(App_Path() & "LOGProdutos.dat").Last)
    End Sub

    <Fact>
    Public Sub RelatorioEmPdf()
        Dim f = Abrir()
        ' The old file is deleted first, so the length check proves that this click wrote it.
        File.Delete(App_Path() & "Serviços.pdf")
        Preparar()
        Using c As New Caixas
            f.Button5.PerformClick()
            Assert.Empty(c.Textos)
        End Using
        Assert.True(New FileInfo(App_Path() & "Serviços.pdf").Length > 0)
        Assert.Equal(File.ReadAllBytes(App_Path() & "Serviços.pdf"), File.ReadAllBytes(Entregues().Single)) ' the PDF, handed to the desktop
    End Sub

    <Fact>
    Public Sub ImportaServicosDeArquivoTexto()
        Dim f = Abrir()
        Dim arquivo = Path.GetTempFileName()
        ' The file has a new pair, an existing pair and a malformed line. Only one import is
        ' counted, and 00001 Entrega keeps 50;45;40.
        File.WriteAllLines(arquivo, {"00002;Entrega;30,00;25,00;20,00", "00001;Entrega;1;1;1", "linha inválida"})
        Using c As New Caixas With {.Arquivo = arquivo}
            Evento(f, "Button7_Click", EventArgs.Empty) ' Button7 is hidden (Visible = False in the designer)
            Assert.Equal({"1 Serviços Importados."}, c.Textos)
        End Using
        Assert.Equal("30;25;20", Precos("00002", "Entrega"))
        Assert.Equal("50;45;40", Precos("00001", "Entrega"))
    End Sub

    <Fact>
    Public Sub NomesDosServicosEFechar()
        Dim f = Abrir()
        Dim t As New Timer With {.Interval = 100}, aberta As String = Nothing
        ' A Forms timer ticks on the UI message loop, so it can close FrmTiposServiços while
        ' Button6's click is still running. aberta keeps that window's caption for the check.
        AddHandler t.Tick, Sub() Application.OpenForms.OfType(Of FrmTiposServiços).ToList.ForEach(Sub(x)
                                                                                                     aberta = x.Text
                                                                                                     x.Close()
                                                                                                 End Sub)
        t.Start()
        f.Button6.PerformClick()
        t.Dispose()
        Assert.Equal("Cadastro de Serviços", aberta)
        f.Button2.PerformClick()
        ' Button2 closes the form, so none remains open.
        Assert.Empty(Application.OpenForms.OfType(Of FrmServiços))
    End Sub

    Private Shared Sub Evento(f As Form, metodo As String, e As EventArgs)
        ' The handlers are private, so they are found with NonPublic and Instance flags and called
        ' with the form as sender. A misspelled name makes GetMethod return Nothing, and Invoke
        ' then throws.
        f.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, e})
    End Sub

    Private Function Precos(codpro As String, servico As String) As String
        ' Rows(0) throws when the pair is missing, so calling Precos also asserts that the service
        ' exists.
        Dim r = Ler(Banco, "select valor1, valor2, valor3 from servicos where codpro = ? and servico = ?", codpro, servico).Rows(0)
        Return CDec(r(0)) & ";" & CDec(r(1)) & ";" & CDec(r(2))
    End Function

    Private Shared Function Coluna(f As FrmServiços, indice As Integer) As String()
        ' The cells are read in the grid's current order, so the result reflects sorting and
        ' filtering.
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(indice).Value)).ToArray
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first, because closing a form removes it from OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.OfType(Of FrmServiços).ToList : f.Close() : Next
    End Sub
End Class
