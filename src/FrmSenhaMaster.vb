Imports System.Data.OleDb

Public Class FrmSenhaMaster

    ''' <summary>Confere a senha com a do usuário MASTER da tabela usuario.</summary>
    Private Function SenhaMasterConfere(ByVal Senha As String) As Boolean
        ' Conexao, cmd and MyDR are shared fields and are replaced on each call.
        Conexao = New OleDbConnection(ConnectionString)
        Conexao.Open()
        cmd = New OleDbCommand("select senha from usuario where usuario=?", Conexao)
        cmd.Parameters.AddWithValue("@usuario", "MASTER")
        MyDR = cmd.ExecuteReader()
        ' True only when a MASTER row exists, its senha is not null and its text equals Senha.
        SenhaMasterConfere = MyDR.Read() AndAlso Not IsDBNull(MyDR("senha")) AndAlso MyDR("senha").ToString = Senha
        MyDR.Close()
        Conexao.Close()
    End Function

    ''' <summary>O que a senha certa libera, além de senhadesconto.</summary>
    Protected Overridable Sub Liberado()
    End Sub

    ''' <summary>
    ''' Each time the form is shown, senhadesconto goes back to False and the box is cleared, so an
    ''' earlier success does not carry over.
    ''' </summary>
    Private Sub FrmSenhaMaster_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        senhadesconto = False
        txtSenha.Clear()
        txtSenha.Focus()
    End Sub

    Private Sub btOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btOk.Click
        ' senhadesconto keeps the result for other code to read. Liberado runs and the form closes
        ' only after a match.
        senhadesconto = SenhaMasterConfere(txtSenha.Text)
        If Not senhadesconto Then
            MsgBox("Senha inválida.", vbExclamation)
            txtSenha.Clear()
            txtSenha.Focus()
            Exit Sub
        End If
        Liberado()
        Close()
    End Sub
End Class

''' <summary>Configurações: a senha master, depois o estoque.ini para editar.</summary>
Public Class frmsenha
    Inherits FrmSenhaMaster

    Protected Overrides Sub Liberado()
        Try
            ' An empty ArquivoIni falls back to estoque.ini in the application folder, opened with
            ' the program the system associates with it.
            Process.Start(If(String.IsNullOrEmpty(ArquivoIni), App_Path() & "estoque.ini", ArquivoIni))
        Catch ex As Exception
            MsgBox("Erro: " & Err.Description)
        End Try
    End Sub
End Class
