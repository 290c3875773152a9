' Builds a SQL WHERE clause from the form's filter controls, runs a product query through OleDb
' and shows the rows in DataGridView1. Button1_Click assembles the clause in ws_filtro, picks a
' column list for the database type, fills a DataSet and styles the grid. It copies the finished
' clause to ws_filtrados only at the end. SinalComparacao supplies the comparison operator and
' ValorNumerico supplies the numeric text for the field-specific filter. Button2_Click puts every
' filter control back to its starting state and clears the grid.
Imports Componentes
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Math
Imports System.Globalization
Imports ModuloNFe


Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code-or-reference range must come first, because only it begins the clause with " where"
    ''' and every later piece begins with " and". Both ends of the chosen range are required. Every
    ''' value typed by the user has each single quote doubled before it goes inside a quoted
    ''' literal.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If CheckPorCódigo.Checked = True Then
            If Trim(txtCodigo1.Text) = "" Or Trim(txtCodigo2.Text) = "" Then
                MsgBox("Favor Selecionar Código Inicial e Final dos Produtos.", MsgBoxStyle.Critical, "Garmevio")
                Exit Sub
            Else
                ' Both bounds are written as quoted literals, so the database compares them by the
                ' column's own type. BETWEEN includes both ends.
                ws_filtro = " where estoque_codigo between '" & txtCodigo1.Text.Replace("'", "''") & "' and '" & txtCodigo2.Text.Replace("'", "''") & "'"
            End If
        Else
            If Trim(txtReferencia1.Text) = "" Or Trim(txtReferencia2.Text) = "" Then
                MsgBox("Favor Selecionar Referência Inicial e Final dos Produtos.", MsgBoxStyle.Critical, "Garmevio")
                Exit Sub
            Else
                ws_filtro = " where estoque_referência between '" & txtReferencia1.Text.Replace("'", "''") & "' and '" & txtReferencia2.Text.Replace("'", "''") & "'"
            End If
        End If

        If TxtFiltroDescrição.Text.Trim <> "" Then
            ' The trimmed text is wrapped in % on both sides, so "PARAF" matches any description
            ' that contains it anywhere.
            ws_filtro = ws_filtro & " and estoque_descrição like '%" & TxtFiltroDescrição.Text.Trim.Replace("'", "''") & "%' "
        End If
        If TxtFiltroNãoDescrição.Text.Trim <> "" Then
            ws_filtro = ws_filtro & " and estoque_descrição not like '%" & TxtFiltroNãoDescrição.Text.Trim.Replace("'", "''") & "%' "
        End If
        If CheckNaoCompram.Checked Then
            If TipoBcoDados = "SQL" Then
                ' The SQL branch quotes the date. The other branch uses # delimiters, the
                ' Access/Jet date-literal syntax, and both use the same ConverteDataSQL text.
                ws_filtro = ws_filtro & " and estoque_ultvenda < '" & ConverteDataSQL(DataUltimaVenda.Value) & "' "


            Else
                ws_filtro = ws_filtro & " and estoque_ultvenda < #" & ConverteDataSQL(DataUltimaVenda.Value) & "# "
            End If
        End If

        ' The combo text is tested without Trim. The code from ws_codigocombo is appended without
        ' quotes, so the column is compared against it as a bare value.
        If txtLinha.Text <> "" Then
            ' The append reads ws_codigocombo right after this call, so the lookup has to run
            ' first.
            VerificarCombos("linha", txtLinha.Text, "linha_descricao", "linha_codigo")
            ws_filtro = ws_filtro & " and estoque_linha=" & ws_codigocombo
        End If
        If txtSetor.Text <> "" Then
            VerificarCombos("setor", txtSetor.Text, "setor_descricao", "setor_codigo")
            ws_filtro = ws_filtro & " and estoque_setor=" & ws_codigocombo
        End If
        If txtMarca.Text <> "" Then
            VerificarCombos("marca", txtMarca.Text, "marca", "código")
            ws_filtro = ws_filtro & " and estoque_marca=" & ws_codigocombo
        End If

        ' These cases run only when a field is picked. For the text fields, an empty TxtCampo
        ' still adds a condition, which compares the column against ''.
        If ComboCampos.SelectedIndex <> -1 Then

            Select Case ComboCampos.Text.Trim
                Case "Ativo"
                    ws_filtro = ws_filtro & " and  estoque_ativo=1 "
                Case "CEST"
                    ' The text fields CEST, CST, ECF and NCM take the operator from
                    ' SinalComparacao but always compare against a quoted string.
                    ws_filtro = ws_filtro & " and  cest " & SinalComparacao() & "'" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "CST"
                    ws_filtro = ws_filtro & " and  sittributária " & SinalComparacao() & "'" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "ECF"
                    ws_filtro = ws_filtro & " and  cfop " & SinalComparacao() & "'" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "Estoque Mínimo"
                    ' The count fields Estoque Mínimo, Pacote and Qtde Atacado pass the text
                    ' through Val. Val reads a leading number and yields 0 for text with no
                    ' digits.
                    ws_filtro = ws_filtro & "  and  estoque_minimo " & SinalComparacao() & Val(TxtCampo.Text.Trim) & " "
                Case "NCM"
                    ws_filtro = ws_filtro & " and  NCM " & SinalComparacao() & "'" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "Pacote"
                    ' The parentheses keep the OR inside this one condition. With ">" and 5, for
                    ' example, the clause becomes "and (pacote>5 or pacote is null)", so rows with
                    ' no package value still pass the other filters.
                    ws_filtro = ws_filtro & " and  (pacote" & SinalComparacao() & Val(TxtCampo.Text.Trim) & " "
                    ws_filtro = ws_filtro & " or  pacote is null) "
                Case "Preço a Vista"
                    ' An empty price box is written back as 0, so the grid's filter shows the
                    ' value actually used and ValorNumerico receives "0" rather than "".
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0

                    End If

                    ' ValorNumerico turns "12,5" into "12.5", so the literal has a dot decimal
                    ' whatever the machine's culture.
                    ws_filtro = ws_filtro & " and  estoque_avista" & SinalComparacao() & ValorNumerico(TxtCampo.Text.Trim) & " "


                Case "Preço Tabela"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0

                    End If

                    ws_filtro = ws_filtro & " and  estoque_tabela" & SinalComparacao() & ValorNumerico(TxtCampo.Text.Trim) & " "

                Case "Preço Promoção"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0

                    End If
                    ws_filtro = ws_filtro & " and  estoque_promocao" & SinalComparacao() & ValorNumerico(TxtCampo.Text.Trim) & " "

                Case "Preço Atacado"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0
                    End If
                    ws_filtro = ws_filtro & " and  estoque_desconto" & SinalComparacao() & ValorNumerico(TxtCampo.Text.Trim) & " "
                Case "Preço Site"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0
                    End If
                    ws_filtro = ws_filtro & " and  preçosite" & SinalComparacao() & ValorNumerico(TxtCampo.Text.Trim) & " "
                Case "Qtde Atacado"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0

                    End If

                    ws_filtro = ws_filtro & " and  estoque_ultqte" & SinalComparacao() & Val(TxtCampo.Text.Trim) & " "
                Case "Unidade"

                    ' Unidade, Código Barras and CST Pis/Cofins always use "=", ignoring
                    ' ComboSinal.
                    ws_filtro = ws_filtro & " and  estoque_unidade='" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "Código Barras"
                    ws_filtro = ws_filtro & " and  estoque_codbarras='" & TxtCampo.Text.Trim.Replace("'", "''") & "' "
                Case "CST Pis/Cofins"
                    ws_filtro = ws_filtro & " and  cstPis ='" & TxtCampo.Text.Trim.Replace("'", "''") & "' "

                Case "Data Alteração"
                    ' Text that is not a date adds no condition at all, so the search runs without
                    ' a date filter. Unlike the last-sale filter above, this date is always
                    ' quoted, whatever the database type.
                    If IsDate(TxtCampo.Text.Trim) Then
                        ws_filtro = ws_filtro & " and  estoque_cadastro " & SinalComparacao() & "'" & ConverteDataSQL(TxtCampo.Text.Trim) & "' "

                    End If
                Case "Ultimo Custo"
                    If TxtCampo.Text.Trim = "" Then
                        TxtCampo.Text = 0
                    End If
                    ' The cost is sent as a quoted string with the comma swapped for a dot, so
                    ' "12,50" becomes '12.50'.
                    ws_filtro = ws_filtro & " and  estoque_ultcusto" & SinalComparacao() & "'" & TxtCampo.Text.Trim.Replace(",", ".").Replace("'", "''") & "' "
            End Select
        End If


        Me.Cursor = Cursors.WaitCursor
        ' Fill opens the connection itself and closes it again when it was closed beforehand,
        ' which is why no Open or Close call appears here.
        Conexao = New OleDbConnection(ConnectionString)
        If TipoBcoDados = "SQL" Then
            ' Only the SQL branch converts the price and tax columns to decimal(10,2), so the
            ' other branch shows them unrounded. The aliases here are the column names the width
            ' and alignment lines below look up.
            MySql = " select estoque_codigo as Código,estoque_referência as Referência,estoque_descrição as Descrição,estoque_unidade as UN, "
            MySql = MySql & " sittributária as CST,NCM,estoque_minimo as Minimo,estoque_icms as ICMS,cfop as ECF,Pacote,estoque_ativo as Ativo,estoque_linha as linha," &
                " estoque_setor as setor,estoque_marca as marca,estoque_local as Localização,convert(decimal(10,2),estoque_avista) as Avista, convert(decimal(10,2),estoque_tabela) as Tabela," &
                " convert(decimal(10,2),estoque_promocao) as Promocao,estoque_pesoliq as Peso,CSTPis,CSTCofins,CEST,estoque_codbarras,convert(decimal(10,2),Tributo) as Tributo,convert(decimal(10,2),TributoST) as TributoST,convert(decimal(10,2),PreçoSite) as PreçoSite "
            MySql = MySql & " ,estoque_margem,estoque_margem2,estoque_margem3 "
            ' The cost column is added only when the setting is "S". The same setting is read
            ' again before styling that column, and the two reads must agree or
            ' Columns("estoque_ultcusto") finds nothing.
            If Fu_le_Meuini("Produtos", "AtualizarCusto", 3).Trim.ToUpper = "S" Then
                MySql = MySql & " ,estoque_ultcusto "
            End If
            ' ws_filtro already starts with " where", so it is appended directly after the table
            ' name.
            MySql = MySql & "From produtos " & ws_filtro
        Else
            MySql = " Select estoque_codigo As Código,estoque_referência As Referência,estoque_descrição As Descrição,estoque_unidade As UN, "
            MySql = MySql & " sittributária As CST,NCM,estoque_minimo As Minimo,estoque_icms As ICMS,cfop As ECF,Pacote,estoque_ativo As Ativo,estoque_linha As linha," &
            " estoque_setor As setor,estoque_marca As marca,estoque_local As Localização,estoque_avista As Avista, estoque_tabela As Tabela," &
            " estoque_promocao As Promocao,estoque_pesoliq As Peso,CSTPis,CSTCofins,CEST,estoque_codbarras,Tributo,TributoST,PreçoSite "
            MySql = MySql & " ,estoque_margem,estoque_margem2,estoque_margem3 "
            If Fu_le_Meuini("Produtos", "AtualizarCusto", 3).Trim.ToUpper = "S" Then
                MySql = MySql & " ,estoque_ultcusto "
            End If

            MySql = MySql & "From produtos " & ws_filtro

        End If
        da = New OleDbDataAdapter(MySql, Conexao)
        ds = New DataSet
        ' The result goes into a table named "produtos", and the grid binds to that table by name
        ' on the next line.
        da.Fill(ds, "produtos")
        DataGridView1.DataSource = ds.Tables("produtos")
        With DataGridView1.RowTemplate

            .Height = 30
            .MinimumHeight = 30

        End With

        DataGridView1.GridColor = Color.Red
        DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridView1.BackgroundColor = Color.LightGray

        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.Green
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Yellow
        DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.AllowUserToResizeColumns = False
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.Bisque
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
        ' These lookups use the aliases from the SELECT. Renaming an alias there without changing
        ' it here makes the lookup come back empty.
        DataGridView1.Columns("Código").Width = 50
        DataGridView1.Columns("Referência").Width = 100
        DataGridView1.Columns("Descrição").Width = 350
        DataGridView1.Columns("UN").Width = 30
        DataGridView1.Columns("CST").Width = 30
        DataGridView1.Columns("NCM").Width = 60
        DataGridView1.Columns("Minimo").Width = 50
        DataGridView1.Columns("ICMS").Width = 50
        DataGridView1.Columns("ECF").Width = 50
        DataGridView1.Columns("Pacote").Width = 50
        DataGridView1.Columns("Ativo").Width = 50
        DataGridView1.Columns("ICMS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("Minimo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("Tributo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("TributoST").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("Avista").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("Tabela").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("Promocao").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("PreçoSite").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("estoque_margem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("estoque_margem2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns("estoque_margem3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
        If Fu_le_Meuini("Produtos", "AtualizarCusto", 3).Trim.ToUpper = "S" Then
            DataGridView1.Columns("estoque_ultcusto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight

        End If


        ' Only the reference is dropped here, because Fill has already closed the connection it
        ' opened.
        Conexao = Nothing

        Label1.Text = DataGridView1.Rows.Count & " Registros Filtrados."

        ' Processing is allowed only when the filter returned at least one row.
        If DataGridView1.Rows.Count > 0 Then
            btProcessar.Enabled = True
        Else
            btProcessar.Enabled = False

        End If

        Me.Cursor = Cursors.Default


        ' This is set only after a search completes. An early exit on validation leaves the
        ' previous filter in place.
        ws_filtrados = ws_filtro
        DataGridView1.Focus()
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' btLimpar's Click handler runs before any control is cleared here.
        btLimpar.PerformClick()
        TxtFiltroDescrição.Text = ""
        TxtFiltroNãoDescrição.Text = ""
        txtCodigo1.Text = ""
        txtCodigo2.Text = ""
        txtReferencia1.Text = ""
        txtReferencia2.Text = ""
        txtLinha.SelectedIndex = -1
        txtSetor.SelectedIndex = -1
        txtMarca.SelectedIndex = -1
        ComboCampos.SelectedIndex = -1
        TxtCampo.Text = ""
        DataGridView1.DataSource = Nothing
        ' Set a second time: a list bound to its table falls back to its first item after the first -1.
        txtLinha.SelectedIndex = -1
        txtSetor.SelectedIndex = -1
        txtMarca.SelectedIndex = -1
        txtPeso.Text = ""
        CheckPeso.Checked = False
        ' The operator resets to "=", which is also the value SinalComparacao returns when the
        ' combo holds something else.
        ComboSinal.Text = "="
        CheckCSTPIS.Checked = False
        CheckCSTCOFINS.Checked = False
        CheckCSTIPI.Checked = False
        CheckPorReferencia.Checked = True
        ' CheckPorCódigo is set last and ends up checked, so the next search uses the code range
        ' unless the user changes it.
        CheckPorCódigo.Checked = True

    End Sub

    ''' <summary>
    ''' Text typed into the combo that is not one of its list items is replaced by "=". For example,
    ''' a typed "&lt;&gt;" that the list lacks yields "=", so only listed operators reach the SQL.
    ''' </summary>
    Private Function SinalComparacao() As String
        Dim sinal As String = ComboSinal.Text
        If ComboSinal.Items.Contains(sinal) Then
            Return sinal
        End If
        Return "="
    End Function

    ''' <summary>
    ''' A comma becomes a dot before Val, because Val reads only "." as a decimal point. The result
    ''' is printed with the invariant culture so the SQL always gets a dot: "3,75" gives "3.75", and
    ''' "abc" gives "0".
    ''' </summary>
    Private Function ValorNumerico(ByVal texto As String) As String
        Return Val(texto.Replace(",", ".")).ToString(CultureInfo.InvariantCulture)
    End Function

End Class
