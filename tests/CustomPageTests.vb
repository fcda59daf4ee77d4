Imports DEMO
Imports DEMO.BIM_DataDataSetTableAdapters

''' <summary>The custom behaviors, goals, objectives and interventions.</summary>
Public Class CustomPageTests
    Implements IDisposable

    ''' <summary>
    ''' The field initializers seed standard behavior 7 and the student Adams when each test
    ''' instance is built, before any form opens.
    ''' </summary>
    Private ReadOnly window As New Window()
    Private ReadOnly standardID As Integer = Seed.Behavior(7)
    Private ReadOnly studentID As Integer = Seed.Student("Adams")

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    Private Function OpenCustomPage() As StudentDemographic
        Dim form = window.Open()
        window.Show(form.pgeCustom)
        Return form
    End Function

    ''' <summary>
    ''' Rows turns a table into one string per row, sorted by the listed columns. The comma list
    ''' becomes the sort expression "A ,B,..." and each row's values are joined with bars. For
    ''' example, number 1, mark C and text Shouts read "1|C|Shouts", and a null Custom reads as an
    ''' empty field.
    ''' </summary>
    Private Shared Function Rows(ByVal table As DataTable, ByVal columns As String) As String()
        Return (From row As DataRow In table.Select("", columns.Replace(",", " ,")) Select String.Join("|", From column In columns.Split(","c) Select value = row(column).ToString())).ToArray()
    End Function

    Private Shared Function StoredBehaviors() As String()
        ' The rows come back from the database through a new BehaviorTableAdapter's Fill, not from
        ' the form, so the asserts see what was actually stored.
        Return Rows(Seed.Stored(Of BIM_DataDataSet.BehaviorDataTable)(AddressOf New BehaviorTableAdapter().Fill), "BehaviorNumber,Custom,Description")
    End Function

    <Fact>
    Public Sub CustomBehaviorsAreNumberedPastTheHighestAndEditedInPlace()
        Dim form = OpenCustomPage()
        form.txtCustomBehaviorDescription.Text = "Shouts"
        form.btnAddCustomBehavior.PerformClick()
        form.txtCustomBehaviorDescription.Text = "Hides"
        form.btnAddCustomBehavior.PerformClick()
        ' The first two custom behaviors get 1 and 2 although standard 7 exists, so numbering
        ' follows only rows marked C.
        Assert.Equal({"1|C|Shouts", "2|C|Hides", "7||Behavior 7"}, StoredBehaviors())

        form.BehaviorBindingSource.Position = form.BehaviorBindingSource.Find("Description", "Shouts")
        ' Edit loads the selected custom row into the three boxes. Pressing Add with that number
        ' still filled rewrites the row instead of adding a third.
        form.btnEditCustomBehavior.PerformClick()
        Assert.Equal({"1", "C", "Shouts"}, {form.txtCustomBehaviorNumber.Text, form.txtCustomBehaviorIndicator.Text, form.txtCustomBehaviorDescription.Text})
        form.txtCustomBehaviorDescription.Text = "Yells"
        form.btnAddCustomBehavior.PerformClick()

        Assert.Equal({"1|C|Yells", "2|C|Hides", "7||Behavior 7"}, StoredBehaviors())
        Assert.Empty(window.Messages)

        ' Number text that cannot convert to Short makes the form show the conversion error's text
        ' as its only message.
        form.txtCustomBehaviorNumber.Text = "one"
        form.txtCustomBehaviorIndicator.Text = "C"
        form.btnAddCustomBehavior.PerformClick()
        Assert.Equal({"13 Conversion from string ""one"" to type 'Short' is not valid."}, window.Messages)
    End Sub

    <Fact>
    Public Sub AStandardBehaviorIsNotEditedButCopiedAsANewCustomOne()
        Dim form = OpenCustomPage()
        ' Position 0 is standard behavior 7, the only behavior before any custom ones are added.
        form.BehaviorBindingSource.Position = 0

        form.btnEditCustomBehavior.PerformClick()
        Assert.Equal({"Only custom behaviors can be modified."}, window.Messages)

        ' OnDoubleClick is protected, so reflection raises it. The double click copies the
        ' standard row's description but leaves the number empty, so Add stores it as custom
        ' number 1 and behavior 7 stays as it was.
        form.CustomBehaviorDataGridView.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.CustomBehaviorDataGridView, {EventArgs.Empty})
        Assert.Equal({"", "Behavior 7"}, {form.txtCustomBehaviorNumber.Text, form.txtCustomBehaviorDescription.Text})
        form.btnAddCustomBehavior.PerformClick()

        Assert.Equal({"1|C|Behavior 7", "7||Behavior 7"}, StoredBehaviors())
    End Sub

    <Fact>
    Public Sub OnAnEmptyCatalogueTheGridsShowTheItemsAddedToANewBehavior()
        ' Fresh deletes and rebuilds the database, so the behavior and student seeded by the
        ' fields are gone and Adams has to be seeded again.
        DataFolder.Fresh()
        Seed.Student("Adams")
        Dim form = OpenCustomPage()
        form.txtCustomBehaviorDescription.Text = "Hits peers"
        form.btnAddCustomBehavior.PerformClick()
        ' Each sub-tab's controls follow one naming pattern, so this loop finds the page, box,
        ' button and grid for every kind. Each added item must show as number 1 marked C under the
        ' new behavior.
        For Each kind As String In {"Goal", "Objective", "Intervention"}
            form.tabCustom.SelectedTab = window.Find(Of Windows.Forms.TabPage)("pgeCustom" & kind & "s")
            window.Find(Of Windows.Forms.RichTextBox)("txtCustom" & kind & "Description").Text = kind & " of hits"
            window.Find(Of Windows.Forms.Button)("btnAddCustom" & kind).PerformClick()
            Dim grid = window.Find(Of Windows.Forms.DataGridView)(kind & "DataGridView")
            Assert.Equal({"1", "C", kind & " of hits"}, From cell In grid.Rows(0).Cells.Cast(Of Windows.Forms.DataGridViewCell)() Select CStr(cell.FormattedValue))
        Next
        Assert.Empty(window.Messages)
    End Sub

    ''' <summary>Adds two custom items to the standard behavior, edits the first, and refuses to edit a standard one.</summary>
    Private Sub CustomItemsOfTheBehavior(ByVal kind As String, ByVal adapter As CatalogTableAdapter, ByVal items As Func(Of StudentDemographic, Windows.Forms.BindingSource), ByVal refusal As String)
        ' Number 3 with no mark gives behavior 7 a standard item, which sorts after the custom
        ' ones added below.
        adapter.Insert(standardID, 3, Nothing, "Standard")
        Dim form = OpenCustomPage()
        form.tabCustom.SelectedTab = window.Find(Of Windows.Forms.TabPage)("pgeCustom" & kind & "s")
        Dim description = window.Find(Of Windows.Forms.RichTextBox)("txtCustom" & kind & "Description")
        Dim add = window.Find(Of Windows.Forms.Button)("btnAddCustom" & kind)
        Dim edit = window.Find(Of Windows.Forms.Button)("btnEditCustom" & kind)
        ' The lambda rereads the adapter's whole table on each call, so every assert sees the
        ' database after the latest click.
        Dim stored = Function()
                         Dim table As New DataTable()
                         adapter.Fill(table)
                         Return Rows(table, kind & "Number,Custom,Description")
                     End Function
        description.Text = "First"
        add.PerformClick()
        description.Text = "Second"
        add.PerformClick()
        ' Custom numbering starts at 1 for these items too, even though standard 3 exists.
        Assert.Equal({"1|C|First", "2|C|Second", "3||Standard"}, stored())

        ' Find returns the index of the row described First, and setting Position makes it
        ' current, so Edit loads it.
        items(form).Position = items(form).Find("Description", "First")
        edit.PerformClick()
        Assert.Equal("1", window.Find(Of Windows.Forms.RichTextBox)("txtCustom" & kind & "Number").Text)
        description.Text = "Changed"
        add.PerformClick()
        Assert.Equal({"1|C|Changed", "2|C|Second", "3||Standard"}, stored())

        ' A number typed for this behavior that only another behavior has is added to this one.
        adapter.Insert(Seed.Behavior(8), 5, "C", "Elsewhere")
        window.Find(Of Windows.Forms.RichTextBox)("txtCustom" & kind & "Number").Text = "5"
        window.Find(Of Windows.Forms.RichTextBox)("txtCustom" & kind & "Indicator").Text = "C"
        description.Text = "Typed"
        add.PerformClick()
        ' The rows are sorted by number, mark and description, so Elsewhere comes before Typed.
        ' stored() shows no behavior column, so the two 5 rows look alike.
        Assert.Equal({"1|C|Changed", "2|C|Second", "3||Standard", "5|C|Elsewhere", "5|C|Typed"}, stored())

        ' Editing the standard item is refused with the kind's own text. It is the only message of
        ' the whole run.
        items(form).Position = items(form).Find("Description", "Standard")
        edit.PerformClick()
        Assert.Equal({refusal}, window.Messages)
    End Sub

    <Fact>
    Public Sub CustomGoalsOfTheSelectedBehavior()
        ' Each kind passes its own adapter, binding source and refusal text. The refusals differ
        ' in capitals from kind to kind, and each must match the form's text exactly.
        CustomItemsOfTheBehavior("Goal", New GoalTableAdapter(), Function(form) form.BehaviorGoalBindingSource, "Only custom goals can be modified.")
    End Sub

    <Fact>
    Public Sub CustomObjectivesOfTheSelectedBehavior()
        CustomItemsOfTheBehavior("Objective", New ObjectiveTableAdapter(), Function(form) form.BehaviorObjectiveBindingSource, "Only custom Objectives can be modified.")
    End Sub

    <Fact>
    Public Sub CustomInterventionsOfTheSelectedBehavior()
        CustomItemsOfTheBehavior("Intervention", New InterventionTableAdapter(), Function(form) form.BehaviorInterventionBindingSource, "Only custom Interventions can be modified.")
    End Sub
End Class
