Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace BIM_DataDataSetTableAdapters

    '''<summary>
    '''The work all table adapters share: a connection from My.Settings.BIM_DataConnectionString,
    '''fills, single commands with "?" parameters, and Update of a table by its key columns.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Spliced in brackets into every generated statement, and set once in the constructor.
        ''' </summary>
        Private ReadOnly _tableName As String
        ''' <summary>
        ''' Columns that identify a row. They form the WHERE of the UPDATE and DELETE statements
        ''' that UpdateTable builds, and their Original values are bound in this order.
        ''' </summary>
        Private ReadOnly _keyColumns() As String
        ''' <summary>
        ''' Created on first use by Connection, then shared by every command this adapter builds,
        ''' including the ID lookup after inserts.
        ''' </summary>
        Private _connection As OleDbConnection

        ''' <summary>
        ''' keyColumns is a ParamArray so a composite key can be passed as a list, as
        ''' StudentBehavior passes StudentID and BehaviorID. ClearBeforeFill starts True, so by
        ''' default a fill replaces the table's rows instead of merging into them.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal ParamArray keyColumns() As String)
            MyBase.New()
            _tableName = tableName
            _keyColumns = keyColumns
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' When False, FillTable keeps existing rows and OleDbDataAdapter.Fill merges into them:
        ''' rows are refreshed by primary key where the table has one and appended where it has
        ''' none.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                ' The connection string is read from settings only when the connection is first
                ' built, so a later change to the setting does not reach an adapter that already
                ' has its connection.
                If _connection Is Nothing Then
                    _connection = New OleDbConnection()
                    _connection.ConnectionString = Global.DEMO.My.MySettings.Default.BIM_DataConnectionString
                End If
                Return _connection
            End Get
        End Property

        Protected ReadOnly Property TableName() As String
            Get
                Return _tableName
            End Get
        End Property

        ''' <summary>
        ''' OLE DB binds "?" markers by position, not by name, so parameters stay unnamed and the
        ''' values must come in the same order as their "?" marks in the SQL.
        ''' </summary>
        Private Function NewCommand(ByVal sql As String, ByVal values() As Object) As OleDbCommand
            Dim command As New OleDbCommand(sql, Me.Connection)
            For Each value As Object In values
                ' A Nothing argument, including a Nullable without a value, which boxes to
                ' Nothing, is sent as SQL NULL.
                command.Parameters.AddWithValue(Nothing, If(value, DBNull.Value))
            Next
            Return command
        End Function

        ''' <summary>
        ''' Returns the number of rows that Fill added or refreshed.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using adapter As New OleDbDataAdapter()
                adapter.SelectCommand = NewCommand(sql, values)
                ' Fill opens the connection when it is closed and closes it again afterwards, so
                ' callers of the Fill methods never manage the connection themselves.
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Runs one statement and returns its affected-row count. The connection is opened only for
        ''' this call unless it was already open.
        ''' </summary>
        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim command As OleDbCommand = NewCommand(sql, values)
            ' The prior state is remembered so that a connection someone else left open stays open
            ' afterwards. Only a connection that was Closed beforehand is closed again.
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If previousConnectionState <> ConnectionState.Open Then
                command.Connection.Open()
            End If
            Try
                ' The count is 0 when nothing matched, for example a DELETE for an ID that does
                ' not exist. The Finally closes the connection even when the statement throws.
                Return command.ExecuteNonQuery()
            Finally
                If previousConnectionState = ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Builds a command whose parameters the adapter binds row by row: first one per current
        ''' value of currentColumns, then one per Original value of originalColumns. This matches
        ''' the "?" order of the statements UpdateTable writes.
        ''' </summary>
        Private Function SourceCommand(ByVal sql As String, ByVal currentColumns() As String, ByVal originalColumns() As String) As OleDbCommand
            Dim command As New OleDbCommand(sql, Me.Connection)
            For Each column As String In currentColumns
                Dim parameter As Common.DbParameter = command.CreateParameter()
                parameter.SourceColumn = column
                command.Parameters.Add(parameter)
            Next
            For Each column As String In originalColumns
                Dim parameter As Common.DbParameter = command.CreateParameter()
                parameter.SourceColumn = column
                ' Original values let UPDATE and DELETE find the row by the key it was loaded
                ' with, even if that key was edited in the table since.
                parameter.SourceVersion = DataRowVersion.Original
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        '''<summary>
        '''Writes the added, changed and deleted rows of the table back, by the columns its typed
        '''class declares (not those a details fill added) and by its key columns.
        '''</summary>
        Protected Function UpdateTable(ByVal dataTable As DataTable) As Integer
            ' Creating a new object of the table's own runtime type gives an empty table holding
            ' only the columns its constructor declares, whatever columns the filled table has
            ' gained. A plain DataTable gives no column names at all.
            Dim declared As DataTable = CType(Activator.CreateInstance(dataTable.GetType()), DataTable)
            ' Auto-increment columns are left out so the database numbers new rows itself.
            ' ReadNewID then copies that number back into the row.
            Dim names() As String = (From column As DataColumn In declared.Columns Where Not column.AutoIncrement Select column.ColumnName).ToArray()
            ' For keys StudentID and BehaviorID this gives "[StudentID] = ? AND [BehaviorID] = ?".
            Dim whereKeys As String = String.Join(" AND ", From key In _keyColumns Select "[" & key & "] = ?")
            Using adapter As New OleDbDataAdapter()
                ' For declared non-auto columns A and B of table T the text is INSERT INTO [T]
                ' ([A], [B]) VALUES (?, ?). It is bound to the current A and B and has no
                ' original-value parameters.
                adapter.InsertCommand = SourceCommand("INSERT INTO [" & _tableName & "] ([" & String.Join("], [", names) & "]) VALUES (" & String.Join(", ", From name In names Select "?") & ")", names, New String() {})
                ' SET lists every declared column, keys included, each with its current value.
                ' WHERE takes the keys' original values. With columns A and B and key A, the text
                ' is UPDATE [T] SET [A] = ?, [B] = ? WHERE [A] = ?, bound to current A, current B
                ' and original A.
                adapter.UpdateCommand = SourceCommand("UPDATE [" & _tableName & "] SET " & String.Join(", ", From name In names Select "[" & name & "] = ?") & " WHERE " & whereKeys, names, _keyColumns)
                ' A delete binds only the keys' original values, because a deleted row has no
                ' current values to read.
                adapter.DeleteCommand = SourceCommand("DELETE FROM [" & _tableName & "] WHERE " & whereKeys, New String() {}, _keyColumns)
                ' The handler runs after each row's statement, while Update still holds the
                ' connection open.
                AddHandler adapter.RowUpdated, AddressOf ReadNewID
                ' Returns the number of rows written. An UPDATE or DELETE that affects no row
                ' raises DBConcurrencyException and stops the update at that row.
                Return adapter.Update(dataTable)
            End Using
        End Function

        '''<summary>Gives an inserted row the ID that the database numbered it with.</summary>
        Private Sub ReadNewID(ByVal sender As Object, ByVal e As Common.RowUpdatedEventArgs)
            ' Finds the first auto-increment column of the row's table. Tables without one skip
            ' the lookup.
            Dim identity As DataColumn = e.Row.Table.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(column) column.AutoIncrement)
            ' Only inserts that succeeded get an ID. A failed row's Status is ErrorsOccurred, not
            ' Continue.
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue AndAlso identity IsNot Nothing Then
                ' The query runs on the same open connection the insert just used, so it returns
                ' the number given to this row. Writing it into the row keeps the row's ID in step
                ' with the database once its changes are accepted.
                e.Row(identity) = New OleDbCommand("SELECT last_insert_rowid()", Me.Connection).ExecuteScalar()
            End If
        End Sub
    End Class

    '''<summary>
    '''Goals, objectives and interventions: each belongs to a behavior, has a number within it and
    '''may be custom ("C"); a student's choices of them are kept in Student + the table's name.
    '''</summary>
    Public MustInherit Class CatalogTableAdapter
        Inherits TableAdapterBase

        Protected Sub New(ByVal tableName As String)
            ' The key column is named from the table: "Goal" gives key GoalID.
            MyBase.New(tableName, tableName & "ID")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As DataTable) As Integer
            ' For Goal the query is SELECT * FROM [Goal] ORDER BY BehaviorID, Custom, GoalNumber.
            ' Items are grouped by behavior, then by the Custom value, then by number.
            Return FillTable(dataTable, "SELECT * FROM [" & TableName & "] ORDER BY BehaviorID, Custom, " & TableName & "Number")
        End Function

        '''<summary>Those of the behavior that the student has not yet been given.</summary>
        Protected Function FillAvailable(ByVal dataTable As DataTable, ByVal StudentID As Integer, ByVal BehaviorID As Integer) As Integer
            ' The three values fill the "?" marks in order: BehaviorID for the outer filter, then
            ' StudentID and BehaviorID for the subquery of that student's choices under the
            ' behavior. For Objective the subquery reads [StudentObjective].
            Return FillTable(dataTable, "SELECT * FROM [" & TableName & "] WHERE BehaviorID = ? AND " & TableName & "ID NOT IN " & _
                "(SELECT " & TableName & "ID FROM [Student" & TableName & "] WHERE StudentID = ? AND BehaviorID = ?) ORDER BY Custom, " & TableName & "Number", _
                BehaviorID, StudentID, BehaviorID)
        End Function

        Public Function Insert(ByVal BehaviorID As Integer, ByVal Number As Short, ByVal Custom As String, ByVal Description As String) As Integer
            ' The key column is left for the database to number. The return value is the count of
            ' rows inserted, not the new ID.
            Return Execute("INSERT INTO [" & TableName & "] (BehaviorID, " & TableName & "Number, Custom, Description) VALUES (?, ?, ?, ?)", BehaviorID, Number, Custom, Description)
        End Function

        Protected Function UpdateCustom(ByVal Description As String, ByVal BehaviorID As Integer, ByVal Number As Short) As Integer
            ' The 'C' test means a standard item with the same behavior and number is never
            ' changed. The result is 0 when no custom row matches.
            Return Execute("UPDATE [" & TableName & "] SET Description = ? WHERE Custom = 'C' AND BehaviorID = ? AND " & TableName & "Number = ?", Description, BehaviorID, Number)
        End Function
    End Class

    Partial Public Class StudentTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Student", "StudentID")
        End Sub

        Public Function Fill(ByVal dataTable As BIM_DataDataSet.StudentDataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM Student ORDER BY StudentID")
        End Function

        Public Function Update(ByVal dataTable As BIM_DataDataSet.StudentDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function

        '''<summary>The database's relations delete the student's behaviors with it, and their goals, objectives and interventions.</summary>
        Public Function Delete_Student(ByVal StudentID As Integer) As Integer
            ' Returns 0 when no student has that ID.
            Return Execute("DELETE FROM Student WHERE StudentID = ?", StudentID)
        End Function

        '''<summary>Gives today's date to every missing birth and observation date.</summary>
        Public Function UpdateQuery_SetDates() As Integer
            ' IFNULL keeps any date already set, so a row missing only its observation date gets
            ' only that one. Today's date is passed twice because each "?" takes its own value.
            Return Execute("UPDATE Student SET DateOfBirth = IFNULL(DateOfBirth, ?), ObservationDate = IFNULL(ObservationDate, ?) " & _
                "WHERE DateOfBirth IS NULL OR ObservationDate IS NULL", Date.Today, Date.Today)
        End Function
    End Class

    Partial Public Class StudentBehaviorTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' UpdateTable finds a row by both StudentID and BehaviorID.
            MyBase.New("StudentBehavior", "StudentID", "BehaviorID")
        End Sub

        Public Function Fill(ByVal dataTable As BIM_DataDataSet.StudentBehaviorDataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM StudentBehavior")
        End Function

        '''<summary>All students' behaviors with the number and description of each behavior.</summary>
        Public Function FillByBehaviorDetails(ByVal dataTable As BIM_DataDataSet.StudentBehaviorDataTable) As Integer
            ' The join's BehaviorNumber and Description are extra columns, which UpdateTable
            ' leaves out when saving. The inner join drops any student behavior whose Behavior row
            ' does not exist.
            Return FillTable(dataTable, "SELECT sb.*, b.BehaviorNumber, b.Description FROM StudentBehavior sb " & _
                "INNER JOIN Behavior b ON b.BehaviorID = sb.BehaviorID ORDER BY sb.StudentID, b.Custom, b.BehaviorNumber")
        End Function

        Public Function GetByStudentID(ByVal StudentID As Integer) As BIM_DataDataSet.StudentBehaviorDataTable
            Dim dataTable As New BIM_DataDataSet.StudentBehaviorDataTable()
            ' The new table is empty, so ClearBeforeFill makes no difference here.
            FillTable(dataTable, "SELECT * FROM StudentBehavior WHERE StudentID = ?", StudentID)
            Return dataTable
        End Function

        Public Function Insert(ByVal StudentID As Integer, ByVal BehaviorID As Integer, ByVal TimeOfDay As String, ByVal Setting As Integer?, _
                ByVal Antecedent As Integer?, ByVal Duration As String, ByVal Intensity As String, ByVal Frequency As String, ByVal Outcome As Integer?, _
                ByVal [Function] As Integer?, ByVal EducationalImpact As String, ByVal EvaluationResults As String, ByVal SettingText As String, _
                ByVal AntecedentText As String, ByVal OutcomeText As String, ByVal FunctionText As String) As Integer
            ' There is no column list, so the sixteen values must follow the table's own column
            ' order. Integer? arguments without a value reach NewCommand as Nothing and are stored
            ' as NULL.
            Return Execute("INSERT INTO StudentBehavior VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", StudentID, BehaviorID, TimeOfDay, _
                Setting, Antecedent, Duration, Intensity, Frequency, Outcome, [Function], EducationalImpact, EvaluationResults, SettingText, _
                AntecedentText, OutcomeText, FunctionText)
        End Function

        '''<summary>The database's relations delete the behavior's goals, objectives and interventions with it.</summary>
        Public Function DeleteQuery(ByVal StudentID As Integer, ByVal BehaviorID As Integer) As Integer
            Return Execute("DELETE FROM StudentBehavior WHERE StudentID = ? AND BehaviorID = ?", StudentID, BehaviorID)
        End Function

        Public Function Update(ByVal dataTable As BIM_DataDataSet.StudentBehaviorDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class BehaviorTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Behavior", "BehaviorID")
        End Sub

        Public Function Fill(ByVal dataTable As BIM_DataDataSet.BehaviorDataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM Behavior ORDER BY Custom, BehaviorNumber")
        End Function

        '''<summary>The behaviors that the student does not have yet.</summary>
        Public Function FillByAvailableForStudent(ByVal dataTable As BIM_DataDataSet.BehaviorDataTable, ByVal StudentID As Integer?) As Integer
            ' A StudentID of Nothing binds NULL. StudentID = NULL matches no row, the subquery is
            ' then empty, and every behavior is listed.
            Return FillTable(dataTable, "SELECT * FROM Behavior WHERE BehaviorID NOT IN " & _
                "(SELECT BehaviorID FROM StudentBehavior WHERE StudentID = ?) ORDER BY Custom, BehaviorNumber", StudentID)
        End Function

        Public Function Insert(ByVal BehaviorNumber As Short, ByVal Custom As String, ByVal Description As String) As Integer
            ' Behaviors belong to nothing above them, so unlike the catalog Insert no BehaviorID
            ' is passed; the database numbers it.
            Return Execute("INSERT INTO Behavior (BehaviorNumber, Custom, Description) VALUES (?, ?, ?)", BehaviorNumber, Custom, Description)
        End Function

        Public Function UpdateCustomBehavior(ByVal Description As String, ByVal BehaviorNumber As Short) As Integer
            ' Matches custom behaviors by number alone, because behaviors have no parent behavior
            ' to narrow the match.
            Return Execute("UPDATE Behavior SET Description = ? WHERE Custom = 'C' AND BehaviorNumber = ?", Description, BehaviorNumber)
        End Function
    End Class

    Partial Public Class GoalTableAdapter
        Inherits CatalogTableAdapter

        Public Sub New()
            ' "Goal" names the table and is the stem of GoalID and GoalNumber, and of StudentGoal
            ' in the available-goals subquery.
            MyBase.New("Goal")
        End Sub

        Public Function FillByAvailableStudentGoals(ByVal dataTable As BIM_DataDataSet.GoalDataTable, ByVal StudentID As Integer, ByVal BehaviorID As Integer) As Integer
            Return FillAvailable(dataTable, StudentID, BehaviorID)
        End Function

        Public Function UpdateCustomGoal(ByVal Description As String, ByVal BehaviorID As Integer, ByVal GoalNumber As Short) As Integer
            ' GoalNumber takes the Number position in the base class's WHERE.
            Return UpdateCustom(Description, BehaviorID, GoalNumber)
        End Function
    End Class

    Partial Public Class ObjectiveTableAdapter
        Inherits CatalogTableAdapter

        Public Sub New()
            MyBase.New("Objective")
        End Sub

        Public Function FillByAvailableStudentObjectives(ByVal dataTable As BIM_DataDataSet.ObjectiveDataTable, ByVal StudentID As Integer, ByVal BehaviorID As Integer) As Integer
            Return FillAvailable(dataTable, StudentID, BehaviorID)
        End Function

        Public Function UpdateCustomObjective(ByVal Description As String, ByVal BehaviorID As Integer, ByVal ObjectiveNumber As Short) As Integer
            Return UpdateCustom(Description, BehaviorID, ObjectiveNumber)
        End Function
    End Class

    Partial Public Class InterventionTableAdapter
        Inherits CatalogTableAdapter

        Public Sub New()
            MyBase.New("Intervention")
        End Sub

        Public Function FillByAvailableStudentInterventions(ByVal dataTable As BIM_DataDataSet.InterventionDataTable, ByVal StudentID As Integer, ByVal BehaviorID As Integer) As Integer
            Return FillAvailable(dataTable, StudentID, BehaviorID)
        End Function

        Public Function UpdateCustomIntervention(ByVal Description As String, ByVal BehaviorID As Integer, ByVal InterventionNumber As Short) As Integer
            Return UpdateCustom(Description, BehaviorID, InterventionNumber)
        End Function
    End Class

    '''<summary>
    '''A student's chosen goals or objectives: the student behavior's keys and the chosen item's ID.
    '''</summary>
    Public MustInherit Class StudentChoiceTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Stem of the chosen item's names: "Goal" gives table StudentGoal, key column GoalID and
        ''' the joined table Goal.
        ''' </summary>
        Private ReadOnly _itemName As String

        Protected Sub New(ByVal itemName As String)
            ' The key is the three IDs, so UpdateTable and Delete both identify a choice by
            ' student, behavior and item.
            MyBase.New("Student" & itemName, "StudentID", "BehaviorID", itemName & "ID")
            _itemName = itemName
        End Sub

        '''<summary>All students' choices with the number and description of each chosen item.</summary>
        Protected Function FillDetails(ByVal dataTable As DataTable) As Integer
            ' For Goal this reads SELECT s.*, c.GoalNumber, c.Description FROM [StudentGoal] s
            ' INNER JOIN [Goal] c ON c.GoalID = s.GoalID, ordered by student, behavior, Custom and
            ' GoalNumber.
            Return FillTable(dataTable, "SELECT s.*, c." & _itemName & "Number, c.Description FROM [" & TableName & "] s " & _
                "INNER JOIN [" & _itemName & "] c ON c." & _itemName & "ID = s." & _itemName & "ID ORDER BY s.StudentID, s.BehaviorID, c.Custom, c." & _itemName & "Number")
        End Function

        Public Function Insert(ByVal StudentID As Integer, ByVal BehaviorID As Integer, ByVal ID As Integer) As Integer
            ' ID is the chosen item's key and binds to the third "?".
            Return Execute("INSERT INTO [" & TableName & "] (StudentID, BehaviorID, " & _itemName & "ID) VALUES (?, ?, ?)", StudentID, BehaviorID, ID)
        End Function

        Public Function Delete(ByVal StudentID As Integer, ByVal BehaviorID As Integer, ByVal ID As Integer) As Integer
            ' Returns 0 when that student behavior has no such choice.
            Return Execute("DELETE FROM [" & TableName & "] WHERE StudentID = ? AND BehaviorID = ? AND " & _itemName & "ID = ?", StudentID, BehaviorID, ID)
        End Function
    End Class

    Partial Public Class StudentGoalTableAdapter
        Inherits StudentChoiceTableAdapter

        Public Sub New()
            MyBase.New("Goal")
        End Sub

        Public Function FillByGoalDetails(ByVal dataTable As BIM_DataDataSet.StudentGoalDataTable) As Integer
            Return FillDetails(dataTable)
        End Function

        Public Function Update(ByVal dataTable As BIM_DataDataSet.StudentGoalDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class StudentObjectiveTableAdapter
        Inherits StudentChoiceTableAdapter

        Public Sub New()
            MyBase.New("Objective")
        End Sub

        Public Function FillByObjectiveDetails(ByVal dataTable As BIM_DataDataSet.StudentObjectiveDataTable) As Integer
            Return FillDetails(dataTable)
        End Function

        Public Function Update(ByVal dataTable As BIM_DataDataSet.StudentObjectiveDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class StudentInterventionTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Keyed by three IDs like the choice adapters, but its Insert also writes a date, a
            ' decision and an outcome.
            MyBase.New("StudentIntervention", "StudentID", "BehaviorID", "InterventionID")
        End Sub

        '''<summary>All students' interventions with the number and description of each intervention.</summary>
        Public Function FillByInterventionDetails(ByVal dataTable As BIM_DataDataSet.StudentInterventionDataTable) As Integer
            Return FillTable(dataTable, "SELECT s.*, c.InterventionNumber, c.Description FROM StudentIntervention s " & _
                "INNER JOIN Intervention c ON c.InterventionID = s.InterventionID ORDER BY s.StudentID, s.BehaviorID, c.Custom, c.InterventionNumber")
        End Function

        Public Function Insert(ByVal StudentID As Integer, ByVal BehaviorID As Integer, ByVal InterventionID As Integer, ByVal InterventionDate As Date?, _
                ByVal InterventionDecision As String, ByVal InterventionOutcome As Boolean?) As Integer
            ' Date? and Boolean? arguments without a value are stored as NULL.
            Return Execute("INSERT INTO StudentIntervention (StudentID, BehaviorID, InterventionID, InterventionDate, InterventionDecision, InterventionOutcome) " & _
                "VALUES (?, ?, ?, ?, ?, ?)", StudentID, BehaviorID, InterventionID, InterventionDate, InterventionDecision, InterventionOutcome)
        End Function

        Public Function DeleteQuery(ByVal StudentID As Integer, ByVal BehaviorID As Integer, ByVal InterventionID As Integer) As Integer
            ' Returns 0 when the student behavior has no such intervention.
            Return Execute("DELETE FROM StudentIntervention WHERE StudentID = ? AND BehaviorID = ? AND InterventionID = ?", StudentID, BehaviorID, InterventionID)
        End Function

        Public Function Update(ByVal dataTable As BIM_DataDataSet.StudentInterventionDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class
End Namespace
