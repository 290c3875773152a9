Imports System.Reflection

' The tests share the module's globals (ConnectionString, senhadesconto, ...): one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the message boxes (MsgBox) a test brings up: each one is closed with the given answer
' and its text kept in Textos. Under Mono a message box is a form listed in Application.OpenForms.
Friend Class Caixas
    Implements IDisposable
    Public ReadOnly Textos As New List(Of String)
    Public Resposta As DialogResult
    ''' <summary>Answers taken in turn before Resposta.</summary>
    Public ReadOnly Respostas As New Queue(Of DialogResult)
    Public Arquivo As String ' what an open-file dialog is answered with, where the test sets it
    Private WithEvents Relogio As New Timer With {.Interval = 50}

    Sub New(Optional resposta As DialogResult = DialogResult.Yes)
        Me.Resposta = resposta
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(sender As Object, e As EventArgs) Handles Relogio.Tick
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm" AndAlso x.DialogResult = DialogResult.None).ToList
            Textos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.DialogResult = If(Respostas.Count > 0, Respostas.Dequeue, Resposta)
        Next
        ' A file dialog (OpenFileDialog) is accepted, as Enter does, with Arquivo or the FileName the test set.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "DialogForm" AndAlso x.Visible).ToList
            Dim d = f.GetType.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            If Arquivo IsNot Nothing Then CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), ComboBox).Text = Arquivo
            f.AcceptButton.PerformClick()
        Next
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Relogio.Dispose()
    End Sub
End Class
