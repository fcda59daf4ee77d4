' Stand-in for Acrobat Reader, a host program that cannot be had here. It opens nothing: it prints
' the file it was asked to open and whether that file exists, on its output and into AcroRd32.log
' beside itself.
Imports System.IO

Module AcroRd32
    Sub Main(ByVal args() As String)
        Dim file As String = String.Join(" ", args)
        Dim line As String = "AcroRd32 stand-in asked to open " & file & ": " & If(IO.File.Exists(file.Replace("\", "/")), "exists", "missing")
        Console.WriteLine(line)
        IO.File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AcroRd32.log"), line & Environment.NewLine)
    End Sub
End Module
