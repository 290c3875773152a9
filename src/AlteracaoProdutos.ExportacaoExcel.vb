' Exports the products matching the grid's current filter to an Excel workbook through COM
' interop. The user must confirm first. The code then checks that Excel can be started and picks
' the worksheet name from a configured Excel version. It streams the filtered rows from the
' database into fixed columns under a header row and saves the workbook under the application
' folder. The saved path is then passed to the import form.
Imports Microsoft.Office.Interop

Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both Button3 and Button4. A grid with no DataSource means no filter has been applied
    ''' yet, so the export stops there.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click, Button4.Click
        If DataGridView1.DataSource Is Nothing Then
            MsgBox("Selecionar filtro", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("Confirma exportar os produtos filtrados?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbNo Then
            Exit Sub
        End If

        Dim ExcelProduto As Excel.Application
        Dim objWk
        Dim objSheet As Excel.Worksheet
        Dim Ln As Integer
        Dim FileName As String

        Try
            ' This instance only probes whether Excel can be created. Any failure here ends the
            ' export before a workbook or connection exists.
            Dim ExcelTeste As New Excel.Application
        Catch ex As Exception
            MsgBox("erro ao gerar planilha, verificar versão Office. " & Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        ExcelProduto = New Excel.Application
        ExcelProduto.Visible = False
        objWk = ExcelProduto.Workbooks.Add

        ' A blank setting or one of 2003, 2007 or 2010 selects "Plan1". Any other value, for
        ' example "2016", falls to the Else branch and selects "Planilha1".
        If Fu_le_Meuini("produtos", "VersaoExcel", 10).Trim = "" Then
            objSheet = objWk.sheets("Plan1")
        ElseIf Fu_le_Meuini("produtos", "VersaoExcel", 10).Trim = "2003" Then
            objSheet = objWk.sheets("Plan1")
        ElseIf Fu_le_Meuini("produtos", "VersaoExcel", 10).Trim = "2007" Then
            objSheet = objWk.sheets("Plan1")
        ElseIf Fu_le_Meuini("produtos", "VersaoExcel", 10).Trim = "2010" Then
            objSheet = objWk.sheets("Plan1")
        Else 'ELSE TUDO E PARA VERSAO 2013
            objSheet = objWk.sheets("Planilha1")
        End If

        Cursor = Cursors.WaitCursor
        ' Row 1 holds the headers, so each record goes to Ln after it is incremented. With 3
        ' records Ln ends at 4, and the message reports Ln - 1 = 3.
        Ln = 1
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        ' The filter text from the grid is appended to the query unchanged, so the exported rows
        ' match the filtered grid.
        MySql = "Select * From produtos  " & ws_filtrados
        cmd = New OleDb.OleDbCommand(MySql, Conexao)
        Try
            cmd.Connection.Open()
            ' CloseConnection closes the connection together with the reader. The Finally block
            ' also closes it on every path.
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no rows, no file is written and no message appears; only the cursor is reset
            ' afterwards.
            If MyDR.HasRows Then
                With objSheet
                    .Range("A1").Value = "estoque_codigo"
                    .Range("B1").Value = "estoque_referência"
                    .Range("C1").Value = "estoque_descrição"
                    .Range("D1").Value = "estoque_descrição2"
                    .Range("E1").Value = "estoque_DescrReduzida"
                    .Range("F1").Value = "estoque_CodBarras"
                    .Range("G1").Value = "estoque_custoMédio"
                    .Range("H1").Value = "estoque_avista"
                    .Range("I1").Value = "estoque_tabela"
                    .Range("J1").Value = "estoque_promocao"
                    .Range("K1").Value = "estoque_pesoliq"
                    .Range("L1").Value = "estoque_unidade"
                    .Range("M1").Value = "estoque_linha"
                    .Range("N1").Value = "estoque_setor"
                    .Range("O1").Value = "estoque_marca"
                    .Range("P1").Value = "estoque_figura"

                    .Range("Q1").Value = "SitTributária"
                    .Range("R1").Value = "NCM"
                    .Range("S1").Value = "CEST"
                    .Range("T1").Value = "Pacote"
                    .Range("U1").Value = "estoque_memo"
                    .Range("V1").Value = "PreçoSite"
                    .Range("W1").Value = "estoque_margem"
                    .Range("X1").Value = "estoque_margem2"
                    .Range("Y1").Value = "estoque_margem3"
                    ' The setting is compared after Trim and ToUpper, so "s" also counts. The same
                    ' test is repeated for each data row, which keeps column Z's header and values
                    ' consistent (last cost, or "Vazio" with 0).
                    If Fu_le_Meuini("Produtos", "AtualizarCusto", 3).Trim.ToUpper = "S" Then
                        .Range("Z1").Value = "estoque_UltCusto"
                    Else
                        .Range("Z1").Value = "Vazio"
                    End If
                    .Range("AA1").Value = "Situação"
                End With
                While MyDR.Read
                    Ln = Ln + 1

                    With objSheet
                        ' The leading apostrophe makes Excel store the value as text. This keeps
                        ' leading zeros and long digit strings such as codes, NCM and CEST intact.
                        .Range("A" & Ln).Value = "'" & MyDR("estoque_codigo")
                        .Range("B" & Ln).Value = "'" & MyDR("estoque_referência")
                        .Range("C" & Ln).Value = "'" & MyDR("estoque_descrição")
                        .Range("D" & Ln).Value = "'" & MyDR("estoque_descrição2")
                        .Range("E" & Ln).Value = "'" & MyDR("estoque_DescrReduzida")
                        .Range("F" & Ln).Value = MyDR("estoque_CodBarras")
                        .Range("G" & Ln).Value = MyDR("estoque_custoMédio")
                        .Range("H" & Ln).Value = MyDR("estoque_avista")
                        .Range("I" & Ln).Value = MyDR("estoque_tabela")
                        .Range("J" & Ln).Value = MyDR("estoque_promocao")
                        .Range("K" & Ln).Value = MyDR("estoque_pesoliq")
                        .Range("L" & Ln).Value = "'" & MyDR("estoque_unidade")
                        .Range("M" & Ln).Value = MyDR("estoque_linha")
                        .Range("N" & Ln).Value = MyDR("estoque_setor")
                        .Range("O" & Ln).Value = MyDR("estoque_marca")
                        .Range("P" & Ln).Value = "'" & MyDR("estoque_figura")

                        .Range("Q" & Ln).Value = "'" & MyDR("SitTributária")
                        .Range("R" & Ln).Value = "'" & MyDR("NCM")
                        .Range("S" & Ln).Value = "'" & MyDR("CEST")
                        .Range("T" & Ln).Value = MyDR("Pacote")
                        .Range("U" & Ln).Value = MyDR("estoque_memo")
                        .Range("V" & Ln).Value = MyDR("PreçoSite")
                        .Range("W" & Ln).Value = MyDR("estoque_margem")
                        .Range("X" & Ln).Value = MyDR("estoque_margem2")
                        .Range("Y" & Ln).Value = MyDR("estoque_margem3")
                        If Fu_le_Meuini("Produtos", "AtualizarCusto", 3).Trim.ToUpper = "S" Then
                            .Range("Z" & Ln).Value = MyDR("estoque_ultcusto")
                        Else
                            .Range("Z" & Ln).Value = 0
                        End If
                        ' The active flag is shown as the words Ativo or Inativo rather than a
                        ' boolean.
                        If MyDR.Item("estoque_ativo") = True Then
                            .Range("AA" & Ln).Value = "Ativo"
                        Else
                            .Range("AA" & Ln).Value = "Inativo"
                        End If

                    End With
                End While
                Cursor = Cursors.Default

                ' The slashes are stripped from the current date's text, so repeated exports on
                ' the same day reuse the same file name.
                FileName = App_Path() & "arquivos\" & "Planilha_Produtos_" & Replace(Today, "/", "") & ".xlsx"
                Try

                    ' CreateDirectory does nothing if the folder already exists, so it is safe to
                    ' call before every save.
                    IO.Directory.CreateDirectory(App_Path() & "arquivos")
                    objWk.saveas(FileName)

                    objWk.close()
                Catch ex As Exception
                    ' A save failure exits here. The outer Finally still closes the database
                    ' connection.
                    MsgBox("Erro: " & Err.Description)
                    Exit Sub
                End Try

                ' Filling the import form's path box lets the exported file be picked up there
                ' without browsing.
                FrmImportarCSV.txtCaminhoArquivoExcel.Text = FileName
                MsgBox("Arquivo criado em " & FileName & " " & Ln - 1 & " Registros.", vbInformation)

            End If
        Catch ex As Exception
            ' Errors raised while reading rows or writing cells land here, and the connection is
            ' closed in Finally.
            MsgBox("Erro: " & Err.Description)
        Finally
            Conexao.Close()
        End Try
        Cursor = Cursors.Default

    End Sub

End Class
