' Loads three read-only history grids for the product code in txtCodigo (purchase orders, stock
' adjustments and received invoice items) and saves the product after deciding whether it is an
' insert or an update. Each grid method picks its query text by TipoBcoDados: "SQL" gets
' CONVERT-based formatting, and any other value gets Format/IIf syntax. It binds the code as a
' positional OLE DB parameter, fills a new DataSet through the form-level da, ds and Conexao
' fields, and then styles the grid by column index. SalvarProduto validates the form, sets
' ws_opção and may generate the code before handing off to AtualizarProduto.
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports ModelNFe
Imports System.Security.Cryptography
Imports System.Windows
Imports Reports
Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the purchase-order grid with the 50 most recent order lines for this product, joined
    ''' to the order header and the supplier.
    ''' </summary>
    Private Sub VerificarDataGridviewCompras()

        ' With a blank code no query runs and the grid keeps whatever it last showed.
        If Trim(txtCodigo.Text) = "" Then
            Exit Sub
        End If

        ' The connection is never opened here because DataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        Conexao = New OleDbConnection(ConnectionString)


        ' The SQL branch turns the date into dd/mm/yyyy text with style 103 and casts amounts to
        ' money. The other branch returns Format(...,'0.00') text for the amounts.
        If TipoBcoDados = "SQL" Then
            MySql = "select top 50 convert(varchar(10),DataPedido, 103)   as [Data] ,compras.Número as [Pedido],DataEntrega,Quantidade,convert(decimal(10,0),QtdeRecebida)  as Recebido,UN,convert(money,Valor) as [Unitário],convert(money,ValIpi) as [Ipi],convert(money,IcmsSubst) as [IcmsST],forn_razao as [Fornecedor],comprador ,Obs from compras,compras2,fornecedores where compras.número=compras2.número and codfor=forn_codigo and codproduto=? order by DataPedido Desc"
        Else
            MySql = "select top 50 DataPedido   as [Data] ,compras.Número as [Pedido],DataEntrega,Quantidade,QtdeRecebida as Recebido,UN,format(Valor,'0.00') as [Unitário],format(ValIpi,'0.00') as [Ipi],format(IcmsSubst,'0.00') as [IcmsST],forn_razao as [Fornecedor],comprador ,Obs from compras,compras2,fornecedores where compras.número=compras2.número and codfor=forn_codigo and codproduto=? order by DataPedido Desc"
        End If

        da = New OleDbDataAdapter(MySql, Conexao)
        ' OLE DB binds "?" markers by position, so the parameter name is ignored and only the
        ' order of AddWithValue calls matters.
        da.SelectCommand.Parameters.AddWithValue("?", txtCodigo.Text)
        ds = New DataSet()
        da.Fill(ds, "compras")
        ' Binding generates the columns in select-list order, and every Columns(n) index below
        ' depends on that order.
        DataGridViewCompras.DataSource = ds.Tables("compras")

        With DataGridViewCompras.RowTemplate
            .Height = 30
            .MinimumHeight = 30
        End With

        DataGridViewCompras.GridColor = Color.Red
        DataGridViewCompras.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridViewCompras.BackgroundColor = Color.LightGray
        DataGridViewCompras.ForeColor = Color.Black
        DataGridViewCompras.DefaultCellStyle.SelectionBackColor = Color.Green
        DataGridViewCompras.DefaultCellStyle.SelectionForeColor = Color.Yellow
        DataGridViewCompras.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridViewCompras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridViewCompras.AllowUserToResizeColumns = False

        DataGridViewCompras.RowsDefaultCellStyle.BackColor = Color.Bisque
        DataGridViewCompras.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

        ' Indexes 0–9 run from Data to Fornecedor, and comprador and Obs (10 and 11) keep their
        ' default widths.
        DataGridViewCompras.Columns(0).Width = 70
        DataGridViewCompras.Columns(1).Width = 70
        DataGridViewCompras.Columns(2).Width = 70
        DataGridViewCompras.Columns(3).Width = 70
        DataGridViewCompras.Columns(4).Width = 70
        DataGridViewCompras.Columns(5).Width = 30
        DataGridViewCompras.Columns(6).Width = 50
        DataGridViewCompras.Columns(7).Width = 40
        DataGridViewCompras.Columns(8).Width = 50
        DataGridViewCompras.Columns(9).Width = 100

        ' Right-aligns the numeric columns from Quantidade (3) through IcmsST (8).
        DataGridViewCompras.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCompras.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCompras.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCompras.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCompras.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCompras.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


    End Sub

    ''' <summary>
    ''' Fills the stock-adjustment grid for this product. The SQL branch has no row limit and orders
    ''' by lançamento, while the other branch returns at most 100 rows ordered by date.
    ''' </summary>
    Private Sub VerificarDataGridviewAjuste()

        If Trim(txtCodigo.Text) = "" Then
            Exit Sub
        End If

        Conexao = New OleDbConnection(ConnectionString)

        If TipoBcoDados = "SQL" Then
            MySql = "select  convert(varchar(10), ajuste.Data, 103)   as [Data],Anterior as [Saldo Anterior],qte as [Quantidade], Obs  from ajuste where  código=? order by lançamento desc "
        Else
            MySql = "select top 100  ajuste.Data,Anterior as [Saldo Anterior],qte as [Quantidade], Obs  from ajuste where  código=? order by ajuste.Data Desc"
        End If

        da = New OleDbDataAdapter(MySql, Conexao)
        da.SelectCommand.Parameters.AddWithValue("?", txtCodigo.Text)
        ds = New DataSet()
        da.Fill(ds, "ajuste")

        DataGridViewAjuste.DataSource = ds.Tables("ajuste")
        With DataGridViewAjuste.RowTemplate
            .Height = 30
            .MinimumHeight = 30
        End With

        DataGridViewAjuste.GridColor = Color.Red
        DataGridViewAjuste.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridViewAjuste.BackgroundColor = Color.LightGray
        DataGridViewAjuste.ForeColor = Color.Black
        DataGridViewAjuste.DefaultCellStyle.SelectionBackColor = Color.Green
        DataGridViewAjuste.DefaultCellStyle.SelectionForeColor = Color.Yellow
        DataGridViewAjuste.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridViewAjuste.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridViewAjuste.AllowUserToResizeColumns = False

        DataGridViewAjuste.RowsDefaultCellStyle.BackColor = Color.Bisque
        DataGridViewAjuste.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

        ' There are only four columns: Data, Saldo Anterior, Quantidade and Obs. Column 3 is
        ' therefore Obs, and the width set by name on the next line overrides the 80 set here.
        DataGridViewAjuste.Columns(0).Width = 70
        DataGridViewAjuste.Columns(1).Width = 70
        DataGridViewAjuste.Columns(2).Width = 70
        DataGridViewAjuste.Columns(3).Width = 80
        DataGridViewAjuste.Columns("Obs").Width = 300

        ' Only Saldo Anterior and Quantidade are numeric, so only those two are right-aligned.
        DataGridViewAjuste.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewAjuste.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


    End Sub

    ''' <summary>
    ''' Fills the received-items grid with the 50 latest invoice entries for this product, adding
    ''' tax totals and a per-unit cost that includes tax.
    ''' </summary>
    Private Sub VerificarDataGridviewEntradas()

        If Trim(txtCodigo.Text) = "" Then
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor

        Conexao = New OleDbConnection(ConnectionString)

        If TipoBcoDados = "SQL" Then
            MySql = "select top 50 convert(varchar(10),itens_in.DataEntrada, 103)   as [Entrada],Forn_razao as [Fornecedor],itens_in.NFiscal, "
            MySql = MySql & "itens_in.Qte,convert(decimal(15,2),itens_in.Unitário) as Unitário, "
            MySql = MySql & "convert(decimal(15,2),itens_in.Qte * itens_in.Unitário) as Total,Pericm as [%ICMS],convert(Decimal(15,2),ValIcms) as [VR ICMS],peripi as [%IPI], "
            MySql = MySql & "convert(decimal(15,2),itens_in.valipi) as [VR IPI],convert(decimal(15,2),Itens_in.BaseIcmsSubst) as [BaseIcmsST],convert(decimal(15,2),Itens_in.ValorIcmsSubst) as [IcmsST],"
            ' Total Imposto is totitem + ValorIcmsSubst + valipi, and the unit cost divides that
            ' by Qte. For example, 100 + 10 + 5 = 115 over Qte 5 gives 23.00. NULLIF turns a zero
            ' Qte into NULL, so the result is NULL and no divide-by-zero error occurs.
            MySql = MySql & "convert(decimal(15,2),itens_in.totitem+Itens_in.ValorIcmsSubst+itens_in.valipi) as [Total Imposto],convert(decimal(15,2),(itens_in.totitem+Itens_in.ValorIcmsSubst+itens_in.valipi)/nullif(itens_in.Qte,0)) as [Unit c/Imposto],SitTributária as CST,CFOP "
            MySql = MySql & "from Itens_in,Fornecedores "
            ' Only rows with flag 'A' are listed.
            MySql = MySql & "where itens_in.codfor=forn_codigo and  itens_in.coditem=? and flag='A' "
            MySql = MySql & "order by itens_in.DataEntrada Desc "

        Else
            MySql = "select top 50 itens_in.DataEntrada  as [Entrada],Forn_razao as [Fornecedor],itens_in.NFiscal, "
            MySql = MySql & "itens_in.Qte,format(itens_in.Unitário,'0.00') as Unitário, "
            MySql = MySql & "format(itens_in.Qte * itens_in.Unitário,'0.00') as Total,format(Pericm,'0.00') as [%ICMS],format(ValIcms,'0.00') as [VR ICMS],format(peripi,'0.00') as [%IPI], "
            MySql = MySql & "format(itens_in.valipi,'0.00') as [VR IPI],format(Itens_in.BaseIcmsSubst,'0.00') as [BaseIcmsST],format(Itens_in.ValorIcmsSubst,'0.00') as [IcmsST],"
            ' IIf plays the role of NULLIF here: a zero Qte yields a null unit cost.
            MySql = MySql & "format(itens_in.totitem+Itens_in.ValorIcmsSubst+itens_in.valipi,'0.00') as [Total Imposto],format(iif(itens_in.Qte=0,null,(itens_in.totitem+Itens_in.ValorIcmsSubst+itens_in.valipi)/itens_in.Qte),'0.00') as [Unit c/Imposto],SitTributária as CST,CFOP "
            MySql = MySql & "from Itens_in,Fornecedores "
            MySql = MySql & "where itens_in.codfor=forn_codigo and  itens_in.coditem=? and flag='A' "
            MySql = MySql & "order by itens_in.DataEntrada Desc "
        End If

        da = New OleDbDataAdapter(MySql, Conexao)
        da.SelectCommand.Parameters.AddWithValue("?", txtCodigo.Text)
        ds = New DataSet()
        da.Fill(ds, "Itens_in")
        DataGridViewEntradas.DataSource = ds.Tables("Itens_in")

        With DataGridViewEntradas.RowTemplate
            .Height = 30
            .MinimumHeight = 30
        End With

        DataGridViewEntradas.GridColor = Color.Red
        DataGridViewEntradas.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridViewEntradas.BackgroundColor = Color.LightGray
        DataGridViewEntradas.DefaultCellStyle.SelectionBackColor = Color.Green
        DataGridViewEntradas.DefaultCellStyle.SelectionForeColor = Color.Yellow
        DataGridViewEntradas.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridViewEntradas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridViewEntradas.AllowUserToResizeColumns = False

        DataGridViewEntradas.RowsDefaultCellStyle.BackColor = Color.Bisque
        DataGridViewEntradas.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
        DataGridViewEntradas.ForeColor = Color.Black

        ' There are sixteen columns, 0 (Entrada) to 15 (CFOP), so any change to either select list
        ' must keep this order.
        DataGridViewEntradas.Columns(0).Width = 70
        DataGridViewEntradas.Columns(1).Width = 200
        DataGridViewEntradas.Columns(2).Width = 70
        DataGridViewEntradas.Columns(3).Width = 50
        DataGridViewEntradas.Columns(4).Width = 70
        DataGridViewEntradas.Columns(5).Width = 70
        DataGridViewEntradas.Columns(6).Width = 80
        DataGridViewEntradas.Columns(7).Width = 70
        DataGridViewEntradas.Columns(8).Width = 40
        DataGridViewEntradas.Columns(9).Width = 70
        DataGridViewEntradas.Columns(10).Width = 70
        DataGridViewEntradas.Columns(11).Width = 70
        DataGridViewEntradas.Columns(12).Width = 70
        DataGridViewEntradas.Columns(13).Width = 70
        DataGridViewEntradas.Columns(14).Width = 40
        DataGridViewEntradas.Columns(15).Width = 40

        ' Right-aligns the numeric columns from Qte (3) through Unit c/Imposto (13), while CST and
        ' CFOP stay left-aligned.
        DataGridViewEntradas.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEntradas.Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' The cursor is restored only when Fill and the styling finish without an exception.
        Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Works out whether the product already exists, may generate or normalise its code, and then
    ''' calls AtualizarProduto to write it.
    ''' </summary>
    Private Sub SalvarProduto()

        ' A blank code is accepted only in "Incluir" mode, because a code is generated further
        ' down.
        If Trim(txtCodigo.Text) = "" And ws_opção <> "Incluir" Then
            MsgBox("Favor Informar Código do Produto.", MsgBoxStyle.Critical)
            txtCodigo.Focus()
            Exit Sub
        End If

        If Trim(txtDescricao.Text) = "" Then
            MsgBox("Favor Informar Descrição do Produto.", MsgBoxStyle.Critical)
            txtDescricao.Focus()
            Exit Sub
        End If

        ' ValidarDados reports failure through ws_erro = 1.
        ValidarDados()

        If ws_erro = 1 Then
            Exit Sub
        End If

        Conexao = New OleDbConnection(ConnectionString)
        MySql = " select * from produtos where estoque_codigo=?"
        cmd = New OleDbCommand(MySql, Conexao)
        cmd.Parameters.AddWithValue("?", txtCodigo.Text)

        Try
            cmd.Connection.Open()
            ' CloseConnection means closing the reader also closes Conexao.
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' An exact match on the typed code means the save is an update.
            If MyDR.Read() Then
                ws_opção = "Alterar"
            Else
                ' The reader from the first query is still attached to Conexao, so the connection
                ' is closed and a new one is created before the max query opens it again.
                Conexao.Close()
                Conexao = New OleDbConnection(ConnectionString)
                ws_opção = "Incluir"

                If Trim(txtCodigo.Text) <> "" Then
                    ' Pads the code to five digits, so "42" becomes "00042" and non-numeric text
                    ' becomes "00000". It then looks up the padded code, because the typed "42"
                    ' may not have matched a stored "00042".
                    txtCodigo.Text = Format(Val(txtCodigo.Text), "00000")
                    If oProdutos.ConsultarProdutoPorCódigo(txtCodigo.Text) IsNot Nothing Then ws_opção = "Alterar"

                Else
                    ' The new code is the highest existing code plus one, so 00127 gives "00128".
                    ' On an empty table MAX returns DBNull and the code starts at "00001".
                    MySql = " select max(estoque_codigo) as [CodigoMax] from produtos "
                    cmd = New OleDbCommand(MySql, Conexao)
                    cmd.Connection.Open()
                    MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    If MyDR.Read And Not IsDBNull(MyDR.Item("CodigoMax")) Then
                        txtCodigo.Text = Format(MyDR.Item("CodigoMax") + 1, "00000")
                    Else
                        txtCodigo.Text = Format(1, "00000")
                    End If
                End If

            End If
            Conexao.Close()

            ' AtualizarProduto runs only after the connection is closed, with ws_opção and
            ' txtCodigo already settled.
            AtualizarProduto()

        Catch ex As Exception
            ' Any exception, including one raised inside AtualizarProduto, ends up here, and
            ' Err.Description holds its message.
            MsgBox("Erro Durante Atualização da Tabela: Produtos: " & Err.Description, MsgBoxStyle.Critical)

        Finally
            ' Closes the connection if an exception left it open between Open and Close.
            If Conexao.State = ConnectionState.Open Then
                Conexao.Close()
            End If
        End Try


    End Sub


End Class
