' Stand-in for 7-Zip's 7z.exe, which the program runs by name (funcoes.Compactar/Descompactar):
' Mono starts this 7z.exe from PATH and it hands the same arguments to Debian's 7z (p7zip-full),
' with the Windows path separator \ read as / (as 7z.exe reads both).
Imports System.Diagnostics
Imports System.Linq

Module SeteZip
    Function Main(ByVal args() As String) As Integer
        Dim argumentos As String = String.Join(" ", args.Select(Function(a) """" & a.Replace("\", "/").Replace("""", "\""") & """"))
        Dim p As Process = Process.Start(New ProcessStartInfo("/usr/bin/7z", argumentos) With {.UseShellExecute = False})
        p.WaitForExit()
        Return p.ExitCode
    End Function
End Module
