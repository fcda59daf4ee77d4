' Stand-in for Crystal Reports, a report renderer that cannot be had here: the CrystalDecisions
' classes that ReportPreview uses, and nothing is rendered. A report file's lines name its tables
' (a blank file has none). The viewer shows as text what it was given: the report file, each
' parameter's name and value, and each table's name, location and server.
Imports System.Collections.ObjectModel

Namespace Global.CrystalDecisions.Shared

    Public Enum ReportObjectKind
        SubreportObject
    End Enum

    Public Class ConnectionInfo
        Public Property DatabaseName() As String
        Public Property ServerName() As String
        Public Property UserID() As String
        Public Property Password() As String
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo() As ConnectionInfo
    End Class

    Public Class TableLogOnInfos
        Inherits Collection(Of TableLogOnInfo)
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Public ReadOnly Property FileName() As String = ""
        Public ReadOnly Property Database() As New Database
        Public ReadOnly Property ReportDefinition() As New ReportDefinition
        Friend ReadOnly Property ParameterValues() As New Dictionary(Of String, Object)

        Public Sub Load(ByVal filename As String)
            If Not IO.File.Exists(filename) Then
                Throw New IO.FileNotFoundException("Load report failed: " & filename & " was not found.", filename)
            End If
            _FileName = filename
            For Each line As String In IO.File.ReadAllLines(filename)
                If line.Trim() <> "" Then Database.Tables.Add(New Table(line.Trim()))
            Next
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            ParameterValues(name) = val
        End Sub
    End Class

    Public Class Database
        Public ReadOnly Property Tables() As New Tables
    End Class

    Public Class Tables
        Inherits Collection(Of Table)
    End Class

    Public Class Table
        Public ReadOnly Property Name() As String
        Public Property Location() As String
        Friend Property LogOnInfo() As CrystalDecisions.Shared.TableLogOnInfo

        Friend Sub New(ByVal name As String)
            _Name = name
            Location = name
        End Sub

        Public Sub ApplyLogOnInfo(ByVal logonInfo As CrystalDecisions.Shared.TableLogOnInfo)
            Me.LogOnInfo = logonInfo
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New Sections
    End Class

    Public Class Sections
        Inherits Collection(Of Section)
    End Class

    Public Class Section
        Public ReadOnly Property ReportObjects() As New ReportObjects
    End Class

    Public Class ReportObjects
        Inherits Collection(Of ReportObject)
    End Class

    Public Class ReportObject
        Public Property Kind() As CrystalDecisions.Shared.ReportObjectKind
    End Class

    Public Class SubreportObject
        Inherits ReportObject
        Public Property SubreportName() As String
        Friend Property Subreport() As New ReportDocument

        ''' <summary>
        ''' The name is ignored and every call returns this object's own Subreport, unlike Crystal
        ''' Reports, which opens the subreport of that name.
        ''' </summary>
        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            Return Subreport
        End Function
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        ''' <summary>
        ''' These two formulas are stored but never applied, where the real viewer filters the shown
        ''' records by them.
        ''' </summary>
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String
        Private _reportSource As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ' Only a ReportDocument is accepted here; a report file's path given as a string
                ' fails this cast, unlike the real viewer, which loads a report from a path.
                Dim report As CrystalReports.Engine.ReportDocument = CType(value, CrystalReports.Engine.ReportDocument)
                Dim lines As New List(Of String)
                lines.Add("Report: " & report.FileName)
                For Each parameter As KeyValuePair(Of String, Object) In report.ParameterValues
                    lines.Add("Parameter " & parameter.Key & " = " & CStr(parameter.Value))
                Next
                For Each table As CrystalReports.Engine.Table In report.Database.Tables
                    Dim server As String = ""
                    If table.LogOnInfo IsNot Nothing Then server = table.LogOnInfo.ConnectionInfo.ServerName
                    lines.Add("Table " & table.Name & ": location " & table.Location & ", server " & server)
                Next
                lines.Add("(Report stand-in: nothing is rendered.)")
                Text = String.Join(Environment.NewLine, lines)
            End Set
        End Property
    End Class
End Namespace
