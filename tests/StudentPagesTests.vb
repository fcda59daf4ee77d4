Imports System.Windows.Forms
Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

''' <summary>The students page, its navigator and search.</summary>
Public Class StudentPagesTests
    Implements IDisposable

    ''' <summary>
    ''' Declared first so the database is fresh before the adapter below reads it; Stored refills
    ''' through this one adapter.
    ''' </summary>
    Private ReadOnly window As New Window()
    Private ReadOnly students As New StudentTableAdapter()

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the student table back from the database, not from the form's own dataset.
    ''' </summary>
    Private Function Stored() As BIM_DataDataSet.StudentDataTable
        Return Seed.Stored(Of BIM_DataDataSet.StudentDataTable)(AddressOf students.Fill)
    End Function

    <Fact>
    Public Sub StartWithNoStudentsSaysSoAndStartsABlankStudent()
        Dim form = window.Open()

        ' With an empty table, opening gives exactly this one message and leaves a single blank
        ' record to type into.
        Assert.Equal({"There are currently no students in your system.  Please begin by entering your first student's information."}, window.Messages)
        Assert.Equal(1, form.StudentBindingSource.Count)
        Assert.Equal("", form.StudentFirstNameTextBox.Text)
    End Sub

    <Fact>
    Public Sub AStudentTypedIntoTheBlankRecordIsSaved()
        Dim form = window.Open()
        window.Type(form.StudentFirstNameTextBox, "Anna")
        window.Type(form.StudentLastNameTextBox, "Smith")
        window.Type(form.StudentNumberTextBox, "S-1")

        ' Saving twice must still leave one row, so the second save does not insert the record
        ' again.
        form.StudentBindingNavigatorSaveItem.PerformClick()
        form.StudentBindingNavigatorSaveItem.PerformClick()

        Dim row = Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored())
        Assert.Equal({"Anna", "Smith", "S-1"}, {row.StudentFirstName, row.StudentLastName, row.StudentNumber})
        ' The first message is the no-students notice from opening, and nothing may follow it.
        Assert.Empty(window.Messages.Skip(1))
    End Sub

    <Fact>
    Public Sub LeavingTheStudentsPageSavesAndGivesMissingDates()
        Dim form = window.Open()
        window.Type(form.StudentFirstNameTextBox, "Anna")
        window.Type(form.StudentLastNameTextBox, "Smith")

        ' Switching pages saves the record, the dates left unset are stored as today, and the form
        ' keeps the saved record current.
        window.Show(form.pgeStudentBehaviors)

        Dim row = Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored())
        Assert.Equal("Smith", row.StudentLastName)
        Assert.Equal(Date.Today, row.DateOfBirth)
        Assert.Equal(Date.Today, row.ObservationDate)
        Assert.Equal("Smith", CType(form.StudentBindingSource.Current, DataRowView)("StudentLastName"))
    End Sub

    <Fact>
    Public Sub AClickOnAnotherTabRightAfterTypingLeavesThePageAndSavesWhatWasTyped()
        Dim form = window.Open()
        window.ClickAndType(form.StudentLastNameTextBox, "Smith")

        ' Clicks the middle of the second tab's header with real input right after typing; the
        ' page must change and the typed last name must be saved.
        window.ClickAndType(form.tabBIM, "", form.tabBIM.GetTabRect(1))

        Assert.Same(form.pgeStudentBehaviors, form.tabBIM.SelectedTab)
        Assert.Equal("Smith", Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored()).StudentLastName)
    End Sub

    <Fact>
    Public Sub TheNavigatorBrowsesTheStudents()
        ' The navigator follows the order in which the students were seeded: Adams, Brown, Clark.
        Seed.Student("Adams")
        Seed.Student("Brown")
        Seed.Student("Clark")
        Dim form = window.Open()

        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Brown", form.StudentLastNameTextBox.Text)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Clark", form.StudentLastNameTextBox.Text)
        form.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Brown", form.StudentLastNameTextBox.Text)
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("Adams", form.StudentLastNameTextBox.Text)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub LeavingABlankRecordDeletesIt()
        Seed.Student("Adams")
        Dim form = window.Open()
        ' The new blank record is saved once the page is left, so the table holds two rows until
        ' the navigator moves away from it.
        form.BindingNavigatorAddNewItem.PerformClick()
        window.Show(form.pgeStudentBehaviors)
        window.Show(form.pgeStudents)
        Assert.Equal(2, Stored().Count)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("", form.StudentLastNameTextBox.Text)

        ' Moving off the blank record deletes it from both the database and the binding source.
        form.BindingNavigatorMoveFirstItem.PerformClick()

        Assert.Equal("Adams", Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored()).StudentLastName)
        Assert.Equal(1, form.StudentBindingSource.Count)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub AddingAgainLeavesNoBlankRecordBehind()
        Seed.Student("Adams")
        Dim form = window.Open()

        ' A second add while the first new record is still blank, then a move back, must leave
        ' only the seeded student.
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMovePreviousItem.PerformClick()

        Assert.Equal(1, Stored().Count)
        Assert.Equal(1, form.StudentBindingSource.Count)
        Assert.Empty(window.Messages)
    End Sub

    <Fact>
    Public Sub ChoosingALastNameInTheSearchMakesThatStudentCurrent()
        Seed.Student("Adams")
        Seed.Student("Brown")
        Dim form = window.Open()

        ' Index 1 of the search list is Brown, and choosing it moves the navigator there, as the
        ' move to the first record confirms.
        form.ToolStripStudentSearch.ComboBox.SelectedIndex = 1

        Assert.Equal("Brown", form.StudentLastNameTextBox.Text)
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("Adams", form.StudentLastNameTextBox.Text)
    End Sub

    <Fact>
    Public Sub TheDatesGiveTheAgeAtObservation()
        Seed.Student("Adams")
        Dim form = window.Open()

        window.Focus(form.dtObservationDate)
        form.dtObservationDate.Value = #6/10/2024#
        window.Focus(form.dtBirthdate)
        form.dtBirthdate.Value = #3/15/2010#

        ' From the seeded birth and observation dates the age is 14 years, 2 months and 26 days;
        ' moving the observation to the fifteenth birthday gives exactly 15, 0 and 0.
        Assert.Equal({"14", "2", "26"}, {form.txtAgeYears.Text, form.txtAgeMonths.Text, form.txtAgeDays.Text})
        window.Focus(form.dtObservationDate)
        form.dtObservationDate.Value = #3/15/2025#
        Assert.Equal({"15", "0", "0"}, {form.txtAgeYears.Text, form.txtAgeMonths.Text, form.txtAgeDays.Text})

        ' Saving stores the last computed age in the three Short columns.
        form.StudentBindingNavigatorSaveItem.PerformClick()
        Dim row = Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored())
        Assert.Equal({15S, 0S, 0S}, {row.AgeAtObservationYears, row.AgeAtObservationMonths, row.AgeAtObservationDays})
    End Sub

    <Fact>
    Public Sub DeletingAStudentAsksAndOnYesDeletesItWithItsPlan()
        Dim keptID As Integer = Seed.Student("Adams")
        Dim doomedID As Integer = Seed.Student("Brown")
        Dim behaviorID As Integer = Seed.Behavior(1)
        Seed.Plan(behaviorID, 1)
        Seed.Link(doomedID, behaviorID)
        Seed.Link(keptID, behaviorID)
        Dim form = window.Open()
        ' Moves to Brown, the second student, who is the one to be deleted.
        form.BindingNavigatorMoveNextItem.PerformClick()

        ' Answer is given to each Yes/No question the window asks, and on No the student stays.
        window.Answer = DialogResult.No
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(2, Stored().Count)

        window.Answer = DialogResult.Yes
        form.BindingNavigatorDeleteItem.PerformClick()

        ' Both delete clicks asked, so there are two messages, the second from the Yes round;
        ' Brown's behavior link goes with Brown while Adams's link stays.
        Assert.Equal(2, window.Messages.Count)
        Assert.StartsWith("Deleting a student will also delete", window.Messages(1))
        Assert.Equal({"Adams"}, From row In Stored() Select row.StudentLastName)
        Assert.Equal({keptID}, From row In Seed.Stored(Of BIM_DataDataSet.StudentBehaviorDataTable)(AddressOf New StudentBehaviorTableAdapter().Fill) Select row.StudentID)
    End Sub

    <Fact>
    Public Sub TheUsersCloseOfTheWindowEndsItAndSavesPendingEdits()
        ' Seeds a student linked to a behavior with custom text, so the window opens on an
        ' existing record.
        Seed.Link(Seed.Student("Smith"), Seed.Behavior(1, "C"))
        Dim form = window.Open()
        window.Type(form.NotesTextBox, "Shy")
        ' The program's message loop, on its application's context, as My.Application runs it.
        Dim application = GetType(StudentDemographic).Assembly.GetType("DEMO.My.MyProject").GetProperty("Application", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        ' With the form as MainForm, closing it ends the context's message loop and lets
        ' Application.Run return.
        Dim context As ApplicationContext = CType(application, Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).ApplicationContext
        context.MainForm = form
        Dim ended As Boolean = True
        ' If the close has not ended the loop within 5 seconds, the guard marks the test failed
        ' and ends the loop itself, so the test cannot hang.
        Using guard As New Timer With {.Interval = 5000}
            AddHandler guard.Tick, Sub()
                                       ended = False
                                       context.MainForm = Nothing
                                       context.ExitThread()
                                   End Sub
            guard.Start()
            ' The window manager's close reaches the window as WM_CLOSE, as Mono's X11 driver delivers it.
            Dim close = Message.Create(form.Handle, &H10, IntPtr.Zero, IntPtr.Zero)
            Dim wndProc = form.GetType().GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' Posted with BeginInvoke so that WndProc handles the close only once Application.Run
            ' below is pumping messages.
            form.BeginInvoke(New Action(Sub() wndProc.Invoke(form, {close})))
            System.Windows.Forms.Application.Run(context)
        End Using

        ' The loop was ended by the close itself, the form was disposed, and the notes typed
        ' before closing were saved without any message.
        Assert.True(ended)
        Assert.True(form.IsDisposed)
        Assert.Equal("Shy", Seed.Only(Of BIM_DataDataSet.StudentRow)(Stored()).Notes)
        Assert.Empty(window.Messages)
    End Sub
End Class
