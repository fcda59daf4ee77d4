Imports System.IO

''' <summary>
''' Puts the Acrobat Reader stand-in where the program's own search of "c:\program files\adobe\"
''' finds it from this process's working directory, or takes it away; and reads what it printed.
''' </summary>
Public Module ReaderFolder
    Private ReadOnly Folder As String = Path.Combine(Environment.CurrentDirectory, "c:/program files/adobe")

    Public Sub Install()
        Directory.CreateDirectory(Folder & "/Reader")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AcroRd32.exe"), Folder & "/Reader/AcroRd32.exe", True)
        File.Delete(Folder & "/Reader/AcroRd32.log")
    End Sub

    Public Sub Remove()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

    ''' <summary>What the stand-in printed, once it has run.</summary>
    Public Function Printed() As String
        Dim log As String = Folder & "/Reader/AcroRd32.log"
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not File.Exists(log) AndAlso waited.ElapsedMilliseconds < 20000
            Threading.Thread.Sleep(100)
        End While
        Return File.ReadAllText(log).Trim()
    End Function
End Module
