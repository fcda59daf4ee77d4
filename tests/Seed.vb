Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

''' <summary>Puts rows into the fresh database through the program's own adapters.</summary>
Public Module Seed
    ''' <summary>
    ''' Adds one student through the typed dataset and returns the StudentID the row holds after
    ''' Update; the fixed birth and observation dates come with their ages, 14, 2 and 26, already
    ''' filled in.
    ''' </summary>
    Public Function Student(ByVal lastName As String, Optional ByVal firstName As String = "First") As Integer
        Dim adapter As New StudentTableAdapter()
        Dim data As New BIM_DataDataSet()
        data.Student.AddStudentRow(firstName, lastName, "N-" & lastName, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
            #3/15/2010#, #6/10/2024#, 14, 2, 26, Nothing, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Update(data.Student)
        Return data.Student(data.Student.Count - 1).StudentID
    End Function

    ''' <summary>
    ''' Inserts the behavior, then refills the whole table to find its ID by number and Custom; a
    ''' Nothing custom is matched against DBNull, since that is what an empty column reads as.
    ''' </summary>
    Public Function Behavior(ByVal number As Short, Optional ByVal custom As String = Nothing) As Integer
        Dim adapter As New BehaviorTableAdapter()
        Dim data As New BIM_DataDataSet()
        adapter.Insert(number, custom, "Behavior " & number)
        adapter.Fill(data.Behavior)
        Return data.Behavior.Rows.Cast(Of BIM_DataDataSet.BehaviorRow)().First(Function(row) row.BehaviorNumber = number AndAlso row("Custom").Equals(If(custom, CObj(DBNull.Value)))).BehaviorID
    End Function

    ''' <summary>One goal, objective and intervention numbered so for the behavior.</summary>
    Public Sub Plan(ByVal behaviorID As Integer, ByVal number As Short, Optional ByVal custom As String = Nothing)
        Call New GoalTableAdapter().Insert(behaviorID, number, custom, "Goal " & number)
        Call New ObjectiveTableAdapter().Insert(behaviorID, number, custom, "Objective " & number)
        Call New InterventionTableAdapter().Insert(behaviorID, number, custom, "Intervention " & number)
    End Sub

    Public Sub Link(ByVal studentID As Integer, ByVal behaviorID As Integer)
        ' The link starts with empty text and zero numbers.
        Call New StudentBehaviorTableAdapter().Insert(studentID, behaviorID, "", 0, 0, "", "", "", 0, 0, "", "", "", "", "", "")
    End Sub

    ''' <summary>The one row of a table.</summary>
    Public Function Only(Of R As DataRow)(ByVal table As DataTable) As R
        ' Fails the test unless the table holds exactly one row, so callers also prove that no
        ' duplicate was saved.
        Assert.Equal(1, table.Rows.Count)
        Return CType(table.Rows(0), R)
    End Function

    ''' <summary>The rows of a table of the database as they stand now.</summary>
    Public Function Stored(Of T As DataTable)(ByVal fill As Func(Of T, Integer)) As T
        ' A new empty typed table, filled by whichever adapter Fill method is passed; the returned
        ' row count is ignored.
        Dim table As T = Activator.CreateInstance(Of T)()
        fill(table)
        Return table
    End Function
End Module
