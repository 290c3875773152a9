' Maintains the price table of services offered for each product: a grid lists service rows joined
' to product descriptions, and buttons add, update, delete or raise prices and print a PDF list.
' MostraGrid is the single reload path and every change handler calls it afterward, so the grid
' always shows what the database holds. The SQL text is built from the shared Filtro suffix, and
' AdicionaParametrosFiltro supplies the positional values in the order the placeholders appear.
' The field linha remembers the grid row last double-clicked so updates and deletes can reselect
' it after the reload. Connections are opened per command and closed in Finally blocks.
Imports System.Data.OleDb

Imports Produtos.Model
Imports Produtos.BLL


Imports BarcodeLib
Imports System.Drawing


Public Class FrmServiços

    ''' <summary>
    ''' SQL suffix rebuilt on each call of MostraGrid and Button5_Click: zero, one or two LIKE
    ''' conditions, then an optional ORDER BY. AdicionaParametrosFiltro must add values matching the
    ''' same conditions.
    ''' </summary>
    Dim Filtro As String

    ''' <summary>
    ''' Besides the designer wiring, Load and Button7.Click are attached here by AddHandler rather
    ''' than by a Handles clause.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf Serviços_Load
        AddHandler Button7.Click, AddressOf Button7_Click
    End Sub

    ''' <summary>
    ''' OleDb binds "?" placeholders by position and ignores the "@" names, so the three values must
    ''' be added in the order the query text lists them: codpro=? first (it sits before Filtro),
    ''' then the product LIKE, then the service LIKE. Each value is added only when its box is
    ''' non-blank, under the same test used to put its placeholder into the SQL.
    ''' </summary>
    Private Sub AdicionaParametrosFiltro(ByVal comando As OleDbCommand)
        If Trim(TxtCodpro.Text) <> "" Then
            comando.Parameters.AddWithValue("@codpro", Trim(TxtCodpro.Text))
        End If
        If Trim(TxtFiltroProduto.Text) <> "" Then
            ' Wrapping in % turns LIKE into a contains-match: typing "disco" sends "%disco%",
            ' matching any description containing that text.
            comando.Parameters.AddWithValue("@produto", "%" & Trim(TxtFiltroProduto.Text) & "%")
        End If
        If Trim(TxtFiltroServiço.Text) <> "" Then
            comando.Parameters.AddWithValue("@servico", "%" & Trim(TxtFiltroServiço.Text) & "%")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call: builds the filtered query, fills a new DataSet,
    ''' rebinds DataGridView1 and then reapplies the styling and column widths, because rebinding
    ''' regenerates the columns.
    ''' </summary>
    Sub MostraGrid()

        Filtro = ""
        If Trim(TxtFiltroProduto.Text) <> "" Then
            ' The first condition assigns and the second appends, so both filters can combine with
            ' AND after the join condition.
            Filtro = " and  estoque_descrição like ? "
        End If
        If Trim(TxtFiltroServiço.Text) <> "" Then
            Filtro = Filtro & "  and servico like ? "
        End If
        ' The ORDER BY goes after every condition, so it always ends the statement; any other
        ' ComboClassificar text adds no ordering.
        Select Case ComboClassificar.Text
            Case "Produto"
                Filtro = Filtro & " order by codpro "
            Case "Descrição do Produto"
                Filtro = Filtro & " order by estoque_descrição "
            Case "Serviço"
                Filtro = Filtro & " order by Servico "
        End Select

        Me.Cursor = Cursors.WaitCursor
        Conexao = New OleDbConnection(ConnectionString)
        If Conexao.State = ConnectionState.Closed Then Conexao.Open()


        'filtro

        If Trim(TxtCodpro.Text) = "" Then
            ' The three price columns are aliased to the captions of Label2, Label3 and Label4, so
            ' the grid headers and the names used by the report reader both follow those captions.
            ' format(...,'0.00') returns the prices as text with two decimals.
            MySql = "select  codpro as Código, estoque_descrição as Produto,Servico as Serviço,format(valor1,'0.00') as " + Label2.Text + ",format(valor2,'0.00') as " + Label3.Text + ",format(valor3,'0.00') as " + Label4.Text + ",UltimaAlteração  from servicos,produtos where estoque_codigo=codpro " + Filtro
        Else
            ' codpro=? comes before Filtro, so the product code is the first positional parameter,
            ' matching the first value AdicionaParametrosFiltro adds.
            MySql = "select  codpro as Código, estoque_descrição as Produto,Servico as Serviço,format(valor1,'0.00') as " + Label2.Text + ",format(valor2,'0.00') as " + Label3.Text + ",format(valor3,'0.00') as " + Label4.Text + ",UltimaAlteração  from servicos,produtos where estoque_codigo=codpro and codpro=?" + Filtro
        End If

        da = New OleDbDataAdapter(MySql, Conexao)
        ' Adds the filter values to the adapter's SelectCommand before Fill runs it.
        AdicionaParametrosFiltro(da.SelectCommand)
        ds = New DataSet
        da.Fill(ds, "Servicos")
        DataGridView1.DataSource = ds.Tables("Servicos")

        With DataGridView1.RowTemplate
            .Height = 30
            .MinimumHeight = 30
        End With
        DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridView1.BackgroundColor = Color.LightGray

        DataGridView1.ForeColor = Color.Black
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.Green
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Yellow
        DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.AllowUserToResizeColumns = False
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.Bisque


        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

        ' Column positions follow the SELECT list: 0 code, 1 product, 2 service, 3–5 prices, 6
        ' last-change date, which keeps its default width. The handlers below read cells by these
        ' same indices.
        DataGridView1.Columns(0).Width = 60
        DataGridView1.Columns(1).Width = 430
        DataGridView1.Columns(2).Width = 430
        DataGridView1.Columns(3).Width = 80
        DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(4).Width = 80
        DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(5).Width = 80
        DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Row count shown after each reload, reflecting the active filters.
        Me.Label10.Text = DataGridView1.RowCount & " Registros."

        If Conexao.State = ConnectionState.Open Then Conexao.Close()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Inserts a new product/service pair with three prices. It checks in order: all prices filled,
    ''' a service chosen, a product code present. Then it rejects a pair that already exists, and
    ''' only then inserts.
    ''' </summary>
    Sub IncluirNovoServiço()

        If Trim(TxtPreço1.Text) = "" Or Trim(TxtPreço2.Text) = "" Or Trim(TxtPreço3.Text) = "" Then
            MsgBox("Favor Informar Preços do Serviço.", MsgBoxStyle.Critical)
            TxtPreço1.Focus()
            Exit Sub
        End If

        If Trim(ComboBoxServiços.Text) = "" Then
            MsgBox("Favor Selecionar Serviço Para Este Produto.", MsgBoxStyle.Critical)
            ComboBoxServiços.Focus()
            Exit Sub
        End If
        If Trim(TxtCodpro.Text) = "" Then
            MsgBox("Favor Selecionar Produto.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Conexao = New OleDbConnection(ConnectionString)
        ' Duplicate check. A pair counts as existing when any row matches both code and service.
        MySql = " select * from servicos where codpro=? and servico =?"
        cmd = New OleDbCommand(MySql, Conexao)
        cmd.Parameters.AddWithValue("@codpro", Trim(TxtCodpro.Text))
        cmd.Parameters.AddWithValue("@servico", Trim(ComboBoxServiços.Text))
        Try
            cmd.Connection.Open()
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' Exit Sub inside Try still runs Finally, so the connection is closed on the duplicate
            ' path as well.
            If MyDR.Read Then
                MsgBox("Atenção! Este Serviço Já Existe Para Este Produto.", MsgBoxStyle.Critical)
                Exit Sub

            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.OkOnly)

            Exit Sub
        Finally
            Conexao.Close()
        End Try


        Conexao = New OleDbConnection(ConnectionString)
        If Conexao.State = ConnectionState.Closed Then Conexao.Open()


        MySql = " INSERT INTO servicos(codpro,Servico,Valor1,Valor2,Valor3,obs,ultimaAlteração) "
        ' obs is stored as a single space. The change date is written as a literal, not as a
        ' parameter.
        MySql = MySql & " VALUES(?,?,?,?,?,' ','" & ConverteDataSQL(Today) & "')"
        cmd = New OleDbCommand(MySql, Conexao)
        Try
            Conexao.Close()
            ' The insert runs on a new connection and command built here; that connection is
            ' opened just before ExecuteNonQuery and closed in Finally.
            Conexao = New OleDb.OleDbConnection(ConnectionString)
            cmd = New OleDb.OleDbCommand(MySql, Conexao)
            ' Values in the order of the VALUES placeholders: code, service, then the three
            ' prices. The prices go as the text typed in the boxes.
            cmd.Parameters.AddWithValue("@codpro", TxtCodpro.Text)
            cmd.Parameters.AddWithValue("@servico", Trim(ComboBoxServiços.Text))
            cmd.Parameters.AddWithValue("@valor1", TxtPreço1.Text)
            cmd.Parameters.AddWithValue("@valor2", TxtPreço2.Text)
            cmd.Parameters.AddWithValue("@valor3", TxtPreço3.Text)
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' The error is only shown; execution continues, so the combo is still cleared and the
            ' grid reloaded after a failed insert.
            MsgBox("Erro Durante Atualização dos Serviços. " & Err.Description, MsgBoxStyle.Critical)
        Finally
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
        ' Clearing the service combo means the next Button1 click takes the update path unless a
        ' service is chosen again.
        ComboBoxServiços.SelectedIndex = -1
        MostraGrid()

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    ''' <summary>
    ''' Index of the grid row last double-clicked. It is reused after a reload to reselect the same
    ''' position, which may hold a different record if the sort or filter changed. Defaults to 0.
    ''' </summary>
    Public linha As Integer
    ''' <summary>
    ''' Loads the double-clicked row into the edit boxes. The price cells already hold '0.00' text
    ''' from the query, so they copy in formatted.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        TxtPreço1.Text = Me.DataGridView1.CurrentRow.Cells(3).Value.ToString()
        TxtPreço2.Text = Me.DataGridView1.CurrentRow.Cells(4).Value.ToString()
        TxtPreço3.Text = Me.DataGridView1.CurrentRow.Cells(5).Value.ToString()
        TxtProduto.Text = Me.DataGridView1.CurrentRow.Cells(1).Value.ToString.Trim()
        TxtServiço.Text = Me.DataGridView1.CurrentRow.Cells(2).Value.ToString.Trim()
        ' Copying the service into the service filter means the next MostraGrid, including the one
        ' after Button1, lists only services whose name contains this text.
        TxtFiltroServiço.Text = Me.DataGridView1.CurrentRow.Cells(2).Value.ToString.Trim()
        linha = DataGridView1.CurrentRow.Index
        TxtPreço1.Focus()
    End Sub

    ''' <summary>
    ''' Saves prices. If a service is chosen in the combo and the user answers Yes, it adds that
    ''' service instead and stops. Otherwise every selected grid row gets the same three prices from
    ''' the boxes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Trim(TxtPreço1.Text) = "" Or Trim(TxtPreço2.Text) = "" Or Trim(TxtPreço3.Text) = "" Then
            MsgBox("Favor Informar Preços do Serviço.", MsgBoxStyle.Critical)
            TxtPreço1.Focus()
            Exit Sub
        End If

        If Trim(ComboBoxServiços.Text) <> "" Then
            Dim Resposta = MsgBox("Deseja Incluir Novo Serviço Para Este Produto?", MsgBoxStyle.YesNo)
            If Resposta = vbYes Then
                IncluirNovoServiço()
                Exit Sub
            End If
        End If
        ' Only rows with Selected set are written; each one is updated in its own command and
        ' connection, so one failure shows a message and the loop goes on to the next row.
        For Each linha As DataGridViewRow In Me.DataGridView1.Rows
            If linha.Selected = True Then
                ' Rows with an empty code cell are skipped.
                If Trim(linha.Cells(0).Value) <> "" Then
                    Conexao = New OleDbConnection(ConnectionString)

                    MySql = " update servicos set valor1=?,valor2=?,valor3=?,UltimaAlteração='" & ConverteDataSQL(Today) & "' where  codpro=? and servico =?"
                    cmd = New OleDbCommand(MySql, Conexao)

                    Try
                        Conexao = New OleDb.OleDbConnection(ConnectionString)
                        cmd = New OleDb.OleDbCommand(MySql, Conexao)
                        cmd.Parameters.AddWithValue("@valor1", TxtPreço1.Text)
                        cmd.Parameters.AddWithValue("@valor2", TxtPreço2.Text)
                        cmd.Parameters.AddWithValue("@valor3", TxtPreço3.Text)
                        ' codpro and servico come from columns 0 and 2 of the row and follow the
                        ' three prices, matching the placeholder order of the UPDATE.
                        cmd.Parameters.AddWithValue("@codpro", Trim(linha.Cells(0).Value))
                        cmd.Parameters.AddWithValue("@servico", Trim(linha.Cells(2).Value))
                        cmd.Connection.Open()
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("Erro Durante Atualização dos Serviços. " & Err.Description, MsgBoxStyle.Critical)
                    Finally
                        If Conexao.State = ConnectionState.Open Then Conexao.Close()
                    End Try
                End If
            End If
        Next

        ' After the Next, linha again refers to the Integer field set by the double-click, not the
        ' loop row. It is checked against the reloaded row count before reselecting, because the
        ' filter may now return fewer rows.
        MostraGrid()
        Me.DataGridView1.ClearSelection()
        If linha < Me.DataGridView1.Rows.Count Then
            Me.DataGridView1.Rows(linha).Selected = True
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(linha).Cells(0)
        End If

    End Sub

    ''' <summary>
    ''' Enter rewrites the price with two decimals and moves on with a simulated Tab; Handled stops
    ''' the Enter key from reaching the box.
    ''' </summary>
    Private Sub TxtPreço1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPreço1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            TxtPreço1.Text = FormatNumber(TxtPreço1.Text, 2)
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TxtPreço1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPreço1.TextChanged

    End Sub

    Private Sub TxtPreço2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPreço2.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            TxtPreço2.Text = FormatNumber(TxtPreço2.Text, 2)
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TxtPreço2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPreço2.TextChanged

    End Sub

    Private Sub TxtPreço3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPreço3.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            TxtPreço3.Text = FormatNumber(TxtPreço3.Text, 2)
            SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub TxtPreço3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPreço3.TextChanged

    End Sub

    ''' <summary>
    ''' Runs the grid refresh; the filter boxes call it through PerformClick.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MostraGrid()
    End Sub

    ''' <summary>
    ''' Clears both filters, the chosen service and the price boxes, then reloads. TxtCodpro is left
    ''' as it is, so a product restriction stays.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TxtFiltroProduto.Text = ""
        TxtFiltroServiço.Text = ""
        TxtServiço.Text = ""
        ComboBoxServiços.SelectedIndex = -1
        TxtPreço1.Text = ""
        TxtPreço2.Text = ""
        TxtPreço3.Text = ""
        MostraGrid()
    End Sub

    ''' <summary>
    ''' Selects or clears every grid row, the same as CheckBox1 does.
    ''' </summary>
    Private Sub CheckAlterarTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAlterarTodos.CheckedChanged
        If CheckAlterarTodos.Checked = True Then
            DataGridView1.SelectAll()
        Else
            DataGridView1.ClearSelection()

        End If
    End Sub

    ''' <summary>
    ''' Enter applies the filter at once and moves the cursor to the service filter, so the two
    ''' filters can be typed one after the other.
    ''' </summary>
    Private Sub TxtFiltroProduto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFiltroProduto.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            Button3.PerformClick()
            TxtFiltroServiço.Focus()
        End If
    End Sub

    Private Sub TxtFiltroProduto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFiltroProduto.TextChanged

    End Sub

    Private Sub TxtFiltroServiço_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFiltroServiço.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            Button3.PerformClick()
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub TxtFiltroServiço_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFiltroServiço.TextChanged

    End Sub

    ''' <summary>
    ''' Changing the sort choice reloads immediately, since the ORDER BY is only built inside
    ''' MostraGrid.
    ''' </summary>
    Private Sub ComboClassificar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboClassificar.SelectedIndexChanged
        MostraGrid()
    End Sub

    Private Sub ComboBoxServiços_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxServiços.KeyPress
    End Sub

    ''' <summary>
    ''' Choosing a service moves the cursor to the first price.
    ''' </summary>
    Private Sub ComboBoxServiços_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxServiços.SelectedIndexChanged
        TxtPreço1.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FrmTiposServiços.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checked shows the services of every product by blanking the code restriction. Unchecked
    ''' restricts the grid to the product whose code is in CatalogoProdutos.txtCodigo.
    ''' </summary>
    Private Sub CheckExibir_CheckedChanged(sender As Object, e As EventArgs) Handles CheckExibir.CheckedChanged
        If CheckExibir.Checked = True Then

            TxtCodpro.Text = ""
            MostraGrid()
        Else
            TxtCodpro.Text = Trim(CatalogoProdutos.txtCodigo.Text)
            MostraGrid()

        End If

    End Sub


    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress

    End Sub

    ''' <summary>
    ''' Delete removes only SelectedRows(0), even when several rows are selected. After confirmation
    ''' it deletes, logs and reloads, then reselects the row at index linha.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' EXCLUI SERVIÇOS
        If e.KeyCode = Keys.Delete Then

            If DataGridView1.SelectedRows.Count = 0 Then
                MsgBox("Nenhum registro selecionado.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Cells are read by the column names produced by the query aliases, so renaming an
            ' alias breaks this lookup.
            If (MsgBox("Excluir serviço: " & Me.DataGridView1.SelectedRows(0).Cells("produto").Value & " - " & Me.DataGridView1.SelectedRows(0).Cells("serviço").Value & " ?", MsgBoxStyle.Question + vbYesNo) = vbNo) Then
                Exit Sub
            End If
            ' "delete * from" is the Access/Jet form; when TipoBcoDados is "SQL" the plain DELETE
            ' is used.
            If TipoBcoDados = "SQL" Then
                MySql = " delete  from servicos where codpro=? and servico =?"
            Else
                MySql = " delete * from servicos where codpro=? and servico =?"
            End If
            Try
                Conexao = New OleDbConnection(ConnectionString)
                cmd = New OleDbCommand(MySql, Conexao)
                ' Code first, then service, matching the two placeholders.
                cmd.Parameters.AddWithValue("@codpro", Me.DataGridView1.SelectedRows(0).Cells("código").Value)
                cmd.Parameters.AddWithValue("@servico", Me.DataGridView1.SelectedRows(0).Cells("serviço").Value)
                cmd.Connection.Open()
                cmd.ExecuteNonQuery()
                ' The log line is written only after ExecuteNonQuery succeeded: time, user name
                ' padded to 20 characters, code, service and the SQL text.
                MeuLog.log(String.Format(Now & " - Serviço excluído - " & Trim(NomeDoUsuário).PadRight(20) & " - Produto. " & Me.DataGridView1.SelectedRows(0).Cells("código").Value & " - Serviço: " & Me.DataGridView1.SelectedRows(0).Cells("serviço").Value & " " & MySql), App_Path() & "LOGProdutos.dat")

                Conexao.Close()

            Catch ex As Exception
                MsgBox("Erro ao excluir serviços. " & Err.Description, MsgBoxStyle.Critical)
                ' On error the success message and reload are skipped; Finally still closes the
                ' connection.
                Exit Sub
            Finally
                Conexao.Close()
            End Try

            MsgBox("Registro excluido.", MsgBoxStyle.Information)
            MostraGrid()
            Me.DataGridView1.ClearSelection()
            If linha < Me.DataGridView1.Rows.Count Then
                Me.DataGridView1.Rows(linha).Selected = True
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(linha).Cells(0)
            End If

        End If

    End Sub

    Private Sub TxtServiço_TextChanged(sender As Object, e As EventArgs) Handles TxtServiço.TextChanged

    End Sub

    Private Sub TxtServiço_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtServiço.KeyDown

    End Sub

    Private Sub TxtServiço_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtServiço.KeyPress

    End Sub


    ''' <summary>
    ''' Path without extension used by Button5_Click; ".pdf" is appended when saving.
    ''' </summary>
    Public Arquivo As String
    ''' <summary>
    ''' Company lookup object and its result, loaded when the report is built to fill the report
    ''' header.
    ''' </summary>
    Dim oEmpresas As New Produtos.BLL.Empresa
    Dim empresa As New Produtos.Model.Empresa


    ''' <summary>
    ''' Prints the filtered list to a PDF. It repeats MostraGrid's query without the date column,
    ''' reads it with a DataReader and lays out rows on A4-sized pages measured in millimetres, then
    ''' saves and opens the file.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Filtro = ""
        If Trim(TxtFiltroProduto.Text) <> "" Then
            Filtro = " and  estoque_descrição like ? "
        End If
        If Trim(TxtFiltroServiço.Text) <> "" Then
            Filtro = Filtro & "  and servico like ? "
        End If
        Select Case ComboClassificar.Text
            Case "Produto"
                Filtro = Filtro & " order by codpro "
            Case "Descrição do Produto"
                Filtro = Filtro & " order by estoque_descrição "
            Case "Serviço"
                Filtro = Filtro & " order by Servico "
        End Select


        'filtro

        If Trim(TxtCodpro.Text) = "" Then
            MySql = "select  codpro as Código, estoque_descrição as Produto,Servico as Serviço,format(valor1,'0.00') as " + Label2.Text + ",format(valor2,'0.00') as " + Label3.Text + ",format(valor3,'0.00') as " + Label4.Text + "  from servicos,produtos where estoque_codigo=codpro " + Filtro
        Else
            MySql = "select  codpro as Código, estoque_descrição as Produto,Servico as Serviço,format(valor1,'0.00') as " + Label2.Text + ",format(valor2,'0.00') as " + Label3.Text + ",format(valor3,'0.00') as " + Label4.Text + "  from servicos,produtos where estoque_codigo=codpro and codpro=?" + Filtro
        End If
        Dim Conexao As New OleDb.OleDbConnection
        Conexao.ConnectionString = ConnectionString
        Dim cmd As OleDb.OleDbCommand = Conexao.CreateCommand
        Conexao.Open()
        cmd.CommandText = MySql
        ' Same filter values and order as the grid, so the report lists exactly what the grid
        ' would show for the current filters.
        AdicionaParametrosFiltro(cmd)
        Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader

        empresa = oEmpresas.ConsultarEmpresaPorCódigo(CódigoDaEmpresa)
        Me.Cursor = Cursors.WaitCursor
        Dim r As New Root.Reports.Report(New Root.Reports.PdfFormatter)
        ''Iniciando pagina de relatorio
        Dim p As New Root.Reports.Page(r)

        ''definindo fontes

        Dim f_Arial As New Root.Reports.FontDef(r, "Arial")
        Dim f_fixa As New Root.Reports.FontDef(r, Root.Reports.FontDef.StandardFont.Courier)


        Dim fp As New Root.Reports.FontPropMM(f_Arial, 2)
        Dim fpReal As New Root.Reports.FontPropMM(f_Arial, 4)
        fpReal.bBold = True
        Dim fp10 As New Root.Reports.FontPropMM(f_Arial, 2)
        fp10.bBold = True
        Dim pp As New Root.Reports.PenPropMM(r, 0.2, Color.Black)
        Dim pp1 As New Root.Reports.PenPropMM(r, 0.4, Color.Black)
        Dim Tracejado As String = "------------------------------------------------------------------------------------------------------------------------------------------------------------------"
        Dim fpFixa14 As New Root.Reports.FontPropMM(f_fixa, 1.4)
        Dim fpFixa15 As New Root.Reports.FontPropMM(f_fixa, 2.5)
        Dim fpFixa18 As New Root.Reports.FontPropMM(f_fixa, 3.2)

        Dim f_BarCode As New Root.Reports.FontDef(r, "c39hrp36dltt")

        Dim f_BarCode39 As New Root.Reports.FontDef(r, Root.Reports.FontDef.StandardFont.Helvetica)
        Dim fp39 As New Root.Reports.FontPropMM(f_BarCode39, 5)
        Dim Fonte1 As String = 10

        Dim bWithText As Boolean = False
        Dim w As New BarcodeLib.Barcode()
        Dim tipo As TYPE = TYPE.UNSPECIFIED
        Dim NR_Linha As Integer = 0

        Dim y As Integer

        'Logotipo
        If Dir(App_Path() + "\Imagens\Logo.jpg") <> "" Then
            Dim ARQUIVO1 As String = App_Path() + "\Imagens\Logo.jpg"
            p.AddCB_MM(30, 20, New Root.Reports.RepImageMM(ARQUIVO1, 50, 20))
        End If


        ' y is the vertical position in millimetres from the top of the page; it only grows until
        ' a page break resets it.
        y = 10

        'nome
        p.AddCB_MM(5, New Root.Reports.RepString(fpReal, empresa.NomeFantasia))

        ' Address line assembled from the company record, each part trimmed.
        Dim end1 As String = Trim(empresa.Endereço) & "," & Trim(empresa.Numero) & " - " & Trim(empresa.Bairro) & " - " & Trim(empresa.Cidade) & " - " & Trim(empresa.Estado) & " CEP:" & Trim(empresa.Cep)
        p.AddCB_MM(9, New Root.Reports.RepString(fp, end1))
        Dim Fone As String = "Fone: " & Trim(empresa.Fone)
        ' The EndEntrega field is printed with an e-mail label, and only when it is not DBNull.
        If Not IsDBNull(empresa.EndEntrega) Then
            p.AddCB_MM(12, New Root.Reports.RepString(fp, " e-mail: " & Trim(empresa.EndEntrega)))
        End If

        ' Current time and date at the top right, 5 mm apart.
        p.AddLT_MM(190, y, New Root.Reports.RepString(fp, TimeOfDay))
        p.AddLT_MM(190, y + 5, New Root.Reports.RepString(fp, Today))
        y = y + 10

        p.AddCB_MM(100, y, New Root.Reports.RepString(fpFixa15, "Relatório filtro do serviço: " & TxtFiltroServiço.Text))
        y = y + 2


        p.AddLT_MM(5, y, New Root.Reports.RepLineMM(pp, 200, 0))
        y = y + 1


        y = y + 1
        Dim j As Integer = 0

        ' Each record moves down 3 mm. The header ends at y=14, so rows fall at 17, 20, …; the row
        ' at y=281 is the first past 280, giving 89 rows on the first page before the break.
        While dr.Read
            y = y + 3
            p.AddLT_MM(5, y, New Root.Reports.RepString(fp, dr("código")))

            p.AddLT_MM(20, y, New Root.Reports.RepString(fp, dr("produto")))
            p.AddLT_MM(100, y, New Root.Reports.RepString(fp, dr("serviço")))

            ' The price values are fetched by the label captions because the query aliased the
            ' price columns with them.
            p.AddRT_MM(165, y, New Root.Reports.RepString(fp, dr(Label2.Text)))
            p.AddRT_MM(185, y, New Root.Reports.RepString(fp, dr(Label3.Text)))
            p.AddRT_MM(205, y, New Root.Reports.RepString(fp, dr(Label4.Text)))

            ' Page break: a closing rule at 289 mm and a page number are drawn, then a new page
            ' repeats the title. y restarts at 16, so the next row prints at 19.
            If y > 280 Then

                p.AddLT_MM(5, 289, New Root.Reports.RepLineMM(pp, 200, 0))
                j = j + 1
                p.AddCB_MM(197, y + 6, New Root.Reports.RepString(fp, "Página. " & j))
                p = New Root.Reports.Page(r)

                y = 10
                p.AddCB_MM(100, y, New Root.Reports.RepString(fpFixa15, "Relatório filtro do serviço: " & TxtFiltroServiço.Text))
                y = y + 3

                p.AddLT_MM(5, y, New Root.Reports.RepLineMM(pp, 200, 0))
                y = y + 3
            End If
        End While

        y = y + 3

        p.AddLT_MM(5, y, New Root.Reports.RepLineMM(pp, 200, 0))
        y = y + 3

        If Conexao.State = ConnectionState.Open Then Conexao.Close()

        ' Same break test after the closing rule, so the footer never lands below the usable area;
        ' the new page starts at y=6.
        If y > 280 Then

            p.AddLT_MM(5, 289, New Root.Reports.RepLineMM(pp, 200, 0))
            j = j + 1
            p.AddCB_MM(197, y + 6, New Root.Reports.RepString(fp, "Página. " & j))
            p = New Root.Reports.Page(r)

            y = 6

        End If

        ' The footer number is j+1, one more than the number of breaks taken, so it equals the
        ' total page count.
        p.AddLT_MM(5, y + 5, New Root.Reports.RepLineMM(pp, 200, 0))
        j = j + 1
        p.AddCB_MM(197, 292, New Root.Reports.RepString(fp, "Página. " & j))
        p.AddCB_MM(18, 292, New Root.Reports.RepString(fp, "Pedido: ABA"))


        Try
            ' Save and the open in the default PDF viewer share one Try, so a failure in either
            ' shows the same message.
            r.Save(Arquivo & ".pdf")

            ''mostrar relatorio no visualizado padrao
            Process.Start(Arquivo & ".pdf")

        Catch erro As Exception
            MsgBox("Erro Durante Visualização do Pedido, Verificar Instalação do Adobe Reader: " & Err.Description, MsgBoxStyle.OkOnly)

        End Try
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub txtPerc1_TextChanged(sender As Object, e As EventArgs) Handles txtPerc1.TextChanged

    End Sub

    ''' <summary>
    ''' Raises or lowers prices by percentage for every selected row. Each of the three percentage
    ''' boxes that is filled adds one SET clause and one parameter; a blank box leaves that price
    ''' untouched.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            MsgBox("Nenhum registro selecionado.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (MsgBox("Atenção! Confirma alteração de preços para todos os produtos selecionados?", MsgBoxStyle.Question + vbYesNo) = vbNo) Then
            Exit Sub
        End If

        ' The loop variable hides the field linha here, so the loop leaves the field unchanged.
        For Each linha As DataGridViewRow In Me.DataGridView1.Rows

            If linha.Selected = True Then
                If Trim(linha.Cells(0).Value) <> "" Then

                    Conexao = New OleDbConnection(ConnectionString)

                    MySql = " update servicos set "
                    If txtPerc1.Text.Trim <> "" Then
                        ' New price = old × (100 + p) / 100. With p = 10, 50.00 becomes 55.00;
                        ' with p = -10, it becomes 45.00.
                        MySql = MySql & " valor1=(valor1 * (100 + ?)) /100,"
                    End If
                    If txtPerc2.Text.Trim <> "" Then
                        MySql = MySql & " valor2=(valor2 * (100 + ?)) /100,"
                    End If
                    If txtPerc3.Text.Trim <> "" Then
                        MySql = MySql & " valor3=(valor3 * (100 + ?)) /100,"
                    End If
                    ' UltimaAlteração is always the last SET item, so each "valor=...," clause
                    ' above always has something after its comma. If all three boxes are blank,
                    ' only the date changes. The date is written as a literal, yyyy-MM-dd HH:mm:ss.
                    MySql = MySql & " UltimaAlteração='" & ConverteDataSQL(Today) & "' where  codpro=? and servico =?"
                    cmd = New OleDbCommand(MySql, Conexao)
                    Try
                        Conexao = New OleDb.OleDbConnection(ConnectionString)

                        cmd = New OleDb.OleDbCommand(MySql, Conexao)
                        ' Percentages are added only for filled boxes and in the same 1-2-3 order
                        ' as the clauses, so the positional placeholders line up. CDec reads the
                        ' text under the current culture.
                        If txtPerc1.Text.Trim <> "" Then
                            cmd.Parameters.AddWithValue("@perc1", CDec(txtPerc1.Text))
                        End If
                        If txtPerc2.Text.Trim <> "" Then
                            cmd.Parameters.AddWithValue("@perc2", CDec(txtPerc2.Text))
                        End If
                        If txtPerc3.Text.Trim <> "" Then
                            cmd.Parameters.AddWithValue("@perc3", CDec(txtPerc3.Text))
                        End If
                        ' The row keys follow the percentages because the WHERE clause comes last
                        ' in the text.
                        cmd.Parameters.AddWithValue("@codpro", Trim(linha.Cells(0).Value))
                        cmd.Parameters.AddWithValue("@servico", Trim(linha.Cells(2).Value))
                        cmd.Connection.Open()
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("Erro Durante Atualização de preço dos Serviços. " & Err.Description, MsgBoxStyle.Critical)
                    Finally
                        If Conexao.State = ConnectionState.Open Then Conexao.Close()
                    End Try
                End If
            End If
        Next
        ' Unlike Button1, the previous row is not reselected; the selection is simply cleared
        ' after the reload.
        MsgBox("Operação concluída.", MsgBoxStyle.Information)
        MostraGrid()
        Me.DataGridView1.ClearSelection()
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click

    End Sub

    ''' <summary>
    ''' Enter formats the percentage to two decimals and moves to the next box, chaining 1 → 2 → 3.
    ''' </summary>
    Private Sub txtPerc1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPerc1.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtPerc1.Text = FormatNumber(txtPerc1.Text, 2)
            txtPerc2.Focus()
        End If

    End Sub

    Private Sub txtPerc2_TextChanged(sender As Object, e As EventArgs) Handles txtPerc2.TextChanged

    End Sub

    Private Sub txtPerc2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPerc2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPerc2.Text = FormatNumber(txtPerc2.Text, 2)
            txtPerc3.Focus()
        End If
    End Sub

    Private Sub txtPerc3_TextChanged(sender As Object, e As EventArgs) Handles txtPerc3.TextChanged

    End Sub

    Private Sub txtPerc3_MouseDown(sender As Object, e As MouseEventArgs) Handles txtPerc3.MouseDown
    End Sub

    ''' <summary>
    ''' The last box only formats; focus stays here.
    ''' </summary>
    Private Sub txtPerc3_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtPerc3.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtPerc3.Text = FormatNumber(txtPerc3.Text, 2)
        End If

    End Sub

    ''' <summary>
    ''' Clearing all three boxes makes the next percentage update change only the date.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        txtPerc1.Text = ""
        txtPerc2.Text = ""
        txtPerc3.Text = ""
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            DataGridView1.SelectAll()
        Else
            DataGridView1.ClearSelection()

        End If
    End Sub
End Class
