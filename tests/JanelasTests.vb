Imports Produtos

Public Class JanelasTests
    Private Shared Function NovoBanco() As String
        ' Creates a Dados database at a fixed temp path and points the shared ConnectionString at
        ' it through Jet.
        Dim arquivo = CriarBanco(Path.Combine(Path.GetTempPath(), "janelas.mdb"), "Dados")
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & arquivo
        Return arquivo
    End Function

    Private Shared Function Descrições(f As CadastroTabela) As List(Of String)
        ' Cell 1 of each row holds the description.
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToList
    End Function

    <Fact>
    Public Sub CadastroIncluiAlteraExcluiERecusaVazio()
        NovoBanco()
        ' Each of the five forms is a CadastroTabela, so the same controls and script run against
        ' every one.
        For Each f As CadastroTabela In {New linhas, New setores, New marca, New locais, New FrmTiposServiços}
            f.Show()
            ' A new Caixas per form, answering No, so Textos holds only this form's messages.
            Using c As New Caixas(DialogResult.No)
                f.txtDescrição.Text = "NOVA"
                f.btIncluir.PerformClick()
                f.txtDescrição.Text = "SEGUNDA"
                f.btIncluir.PerformClick()
                Assert.Equal({"NOVA", "SEGUNDA"}, Descrições(f))
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
                f.txtDescrição.Text = "TROCADA"
                f.btAlterar.PerformClick()
                ' The expected order is alphabetical: after row 0 becomes TROCADA it is listed
                ' after SEGUNDA.
                Assert.Equal({"SEGUNDA", "TROCADA"}, Descrições(f))
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
                ' With the answer No, nothing is removed.
                f.btExcluir.PerformClick()
                Assert.Equal({"SEGUNDA", "TROCADA"}, Descrições(f))
                c.Resposta = DialogResult.Yes
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
                ' With the answer Yes, TROCADA, now row 1, is removed.
                f.btExcluir.PerformClick()
                Assert.Equal({"SEGUNDA"}, Descrições(f))
                ' A description of two spaces counts as empty and is rejected.
                f.txtDescrição.Text = "  "
                f.btIncluir.PerformClick()
                Assert.Equal({"SEGUNDA"}, Descrições(f))
                ' The confirmation appears twice, once for the refusal and once for the accepted
                ' deletion.
                Assert.Equal({"Confirma a exclusão de TROCADA ?", "Confirma a exclusão de TROCADA ?", "Informe a descrição."}, c.Textos)
            End Using
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub SenhaMasterCertaEErrada()
        ' The new database file is opened through Mono.Data.Sqlite to seed the MASTER user and its
        ' password.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & NovoBanco())
            con.Open()
            Call New Mono.Data.Sqlite.SqliteCommand("insert into usuario (usuario, senha) values ('MASTER', 'segredo')", con).ExecuteNonQuery()
        End Using
        Dim f As New FrmSenhaMaster
        f.Show()
        Using c As New Caixas
            f.txtSenha.Text = "errada"
            ' A wrong password leaves the shared senhadesconto flag False and keeps the window
            ' open.
            f.btOk.PerformClick()
            Assert.False(senhadesconto)
            Assert.Equal({"Senha inválida."}, c.Textos)
            Assert.True(f.Visible)
            f.txtSenha.Text = "segredo"
            ' The right password sets the flag and hides the window.
            f.btOk.PerformClick()
            Assert.True(senhadesconto)
            Assert.False(f.Visible)
        End Using
    End Sub
End Class
