Imports System.IO
Imports System.Reflection

''' <summary>
''' Prepares the data folder the way the start does (prepare-data.sh), where the program's own code
''' looks for it (under DEMO's company and product names), with a fresh database each time.
''' </summary>
Public Module DataFolder
    Public ReadOnly Folder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "/" & _
        GetType(DEMO.StudentDemographic).Assembly.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company & "/" & _
        GetType(DEMO.StudentDemographic).Assembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product

    Public Function Fresh() As String
        For Each name As String In {"DEMO_Data.mdb", "DEMO_Data.mdb-wal", "DEMO_Data.mdb-shm"}
            File.Delete(Path.Combine(Folder, name))
        Next
        Dim script As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../prepare-data.sh"))
        Using run As Process = Process.Start(New ProcessStartInfo("sh", """" & script & """ """ & Folder & """") With {.UseShellExecute = False})
            run.WaitForExit()
            Assert.Equal(0, run.ExitCode)
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Return Folder
    End Function
End Module
