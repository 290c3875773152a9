' The desktop's opener for the tests: a recording xdg-open first on PATH, so what the program's
' Process.Start (stubs/Process.vb) hands to the desktop is kept here and no real opener starts.
Friend Module Abridor
    Private ReadOnly Pasta As String = Path.Combine(Path.GetTempPath(), "produtos-abridor")
    Private ReadOnly Registro As String = Path.Combine(Pasta, "entregues")

    ''' <summary>Puts the recording opener first on PATH, with nothing handed to it yet.</summary>
    Sub Preparar()
        Dim abridor = Path.Combine(Directory.CreateDirectory(Pasta).FullName, "xdg-open")
        File.WriteAllText(abridor, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Registro & """" & vbLf)
        Shell("chmod +x """ & abridor & """", AppWinStyle.Hide, True)
        If Not Environ("PATH").StartsWith(Pasta) Then Environment.SetEnvironmentVariable("PATH", Pasta & ":" & Environ("PATH"))
        File.Delete(Registro)
    End Sub

    ''' <summary>What the opener was handed since Preparar, once it holds anything (waits up to 10 s).</summary>
    Function Entregues() As String()
        Dim fim = Now.AddSeconds(10)
        Do While Now < fim AndAlso If(File.Exists(Registro), File.ReadAllLines(Registro).Length, 0) = 0
            Threading.Thread.Sleep(50)
        Loop
        Return If(File.Exists(Registro), File.ReadAllLines(Registro), {})
    End Function
End Module
