' Stand-in for System.Diagnostics.Process: Mono 6.8's shell execute never hands a document or an
' address to the desktop, so Start gives it to the desktop's opener, xdg-open, without waiting (as
' VB's Shell does). The start's check for a second copy (GetProcessesByName, GetCurrentProcess)
' is answered by the framework's own Process.
Namespace Global.System.Diagnostics

    Public Class Process
        Private Shared ReadOnly Real As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")

        Public Shared Sub Start(fileName As String)
            Shell("xdg-open """ & fileName.Replace("\", "/") & """", AppWinStyle.NormalFocus, False)
        End Sub

        Public Shared Function GetCurrentProcess() As Object
            Return Real.GetMethod("GetCurrentProcess").Invoke(Nothing, Nothing)
        End Function

        Public Shared Function GetProcessesByName(processName As String) As Object()
            Return Real.GetMethod("GetProcessesByName", {GetType(String)}).Invoke(Nothing, {processName})
        End Function
    End Class

End Namespace
