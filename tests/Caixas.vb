Imports System.Reflection

''' <summary>Responde às caixas de MsgBox de um trabalho: guarda o texto de cada uma e a fecha com a resposta dada.</summary>
Public Class Caixas
    Implements IDisposable
    Public ReadOnly Textos As New List(Of String)
    Private ReadOnly Resposta As DialogResult
    Private WithEvents Relogio As New Timer With {.Interval = 50}

    Public Sub New(Optional Resposta As DialogResult = DialogResult.OK)
        Me.Resposta = Resposta
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(sender As Object, e As EventArgs) Handles Relogio.Tick
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList
            Textos.Add(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
            f.DialogResult = Resposta
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Relogio.Dispose()
    End Sub
End Class
