' Opens a Crystal Reports file for one student in a viewer form. The constructor stores the report
' path and student ID, and the Load handler uses them. It loads the report, points every table in
' the main report and in its subreports at an Access .mdb in the common application data folder,
' sets the student parameter, and gives the document to the viewer. Any exception resets the
' cursor and shows its message.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class ReportPreview

    Dim rpt As String
    Dim stId As Integer

    ''' <summary>
    ''' Both values are stored here and read only by the Load handler, so the form must be built
    ''' with them.
    ''' </summary>
    Public Sub New(ByVal rptName As String, ByVal studentID As Integer)
        rpt = rptName
        stId = studentID
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ReportPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim FolderPath As String

            Dim rptDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument

            Me.Cursor = Cursors.WaitCursor

            ' The folder is CommonApplicationData\CompanyName\ProductName, upper-cased.
            FolderPath = UCase(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & Application.CompanyName & "\" & Application.ProductName)

            Dim tiMDB As New TableLogOnInfo

            Dim ciMDB As New ConnectionInfo

            rptDocument.Load(rpt)
            With ciMDB
                .DatabaseName = "DEMO_Data.mdb"
                ' For an Access file the server name carries the full file path, so the .mdb must
                ' be in FolderPath.
                .ServerName = FolderPath & "\" & "DEMO_Data.mdb"
                .UserID = "admin"
                .Password = ""
            End With

            tiMDB.ConnectionInfo = ciMDB

            Dim t As Tables
            Dim table As Table
            t = rptDocument.Database.Tables
            For Each table In t
                table.ApplyLogOnInfo(tiMDB)
                table.Location = table.Name
            Next

            Dim sec As Section
            Dim secs As Sections
            Dim objs As ReportObjects
            Dim obj As ReportObject
            Dim subobj As SubreportObject
            Dim subdoc As New ReportDocument


            secs = rptDocument.ReportDefinition.Sections
            ' Subreports keep their own table connections, so each subreport in any section is
            ' opened and given the same log-on info.
            For Each sec In secs

                objs = sec.ReportObjects
                For Each obj In objs
                    If obj.Kind = ReportObjectKind.SubreportObject Then
                        subobj = CType(obj, SubreportObject)
                        subdoc = subobj.OpenSubreport(subobj.SubreportName)
                        For Each table In subdoc.Database.Tables

                            table.ApplyLogOnInfo(tiMDB)

                            table.Location = table.Name
                        Next

                    End If
                Next
            Next

            ' The report must define a parameter named varStudentID; if it does not, the exception
            ' is caught and its message is shown.
            rptDocument.SetParameterValue("varStudentID", stId)

            Me.CrystalReportViewer1.ReportSource = rptDocument

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The cursor is restored here because the normal reset is skipped when an exception is
            ' thrown.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try


    End Sub


End Class
