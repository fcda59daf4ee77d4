Partial Class StudentDemographic
    Inherits System.Windows.Forms.Form

    Friend WithEvents BIM_DataDataSet As DEMO.BIM_DataDataSet
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentTableAdapter As DEMO.BIM_DataDataSetTableAdapters.StudentTableAdapter
    Friend WithEvents StudentBehaviorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentBehaviorTableAdapter As DEMO.BIM_DataDataSetTableAdapters.StudentBehaviorTableAdapter
    Friend WithEvents BehaviorStudentBehaviorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tabBIM As System.Windows.Forms.TabControl
    Friend WithEvents pgeStudents As System.Windows.Forms.TabPage
    Friend WithEvents StudentBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StudentBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripStudentSearch As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents pgeCustom As System.Windows.Forms.TabPage
    Friend WithEvents txtStudentID As System.Windows.Forms.TextBox
    Friend WithEvents StudentFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StudentLastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StudentNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchoolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GradeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TeamMembersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAddCustomBehavior As System.Windows.Forms.Button
    Friend WithEvents txtCustomBehaviorDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents CustomBehaviorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GoalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GoalTableAdapter As DEMO.BIM_DataDataSetTableAdapters.GoalTableAdapter
    Friend WithEvents tabCustom As System.Windows.Forms.TabControl
    Friend WithEvents pgeCustomGoals As System.Windows.Forms.TabPage
    Friend WithEvents btnAddCustomGoal As System.Windows.Forms.Button
    Friend WithEvents txtCustomGoalDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents pgeCustomObjectives As System.Windows.Forms.TabPage
    Friend WithEvents txtCustomObjectiveDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents ObjectiveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObjectiveTableAdapter As DEMO.BIM_DataDataSetTableAdapters.ObjectiveTableAdapter
    Friend WithEvents pgeCustomInterventions As System.Windows.Forms.TabPage
    Friend WithEvents txtCustomInterventionDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents InterventionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InterventionTableAdapter As DEMO.BIM_DataDataSetTableAdapters.InterventionTableAdapter
    Friend WithEvents txtCustomBehaviorNumber As System.Windows.Forms.RichTextBox
    Friend WithEvents txtCustomGoalNumber As System.Windows.Forms.RichTextBox
    Friend WithEvents txtCustomObjectiveNumber As System.Windows.Forms.RichTextBox
    Friend WithEvents txtCustomInterventionNumber As System.Windows.Forms.RichTextBox

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    'Each binding sets FormattingEnabled once more: Mono's Binding constructors drop it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Me.BIM_DataDataSet = New DEMO.BIM_DataDataSet
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentBehaviorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentBehaviorStudentGoalBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.StudentBehaviorStudentObjectiveBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.StudentBehaviorStudentInterventionBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.BehaviorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BehaviorGoalBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.BehaviorObjectiveBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.BehaviorInterventionBindingSource = New DEMO.RelationBindingSource(Me.components)
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObjectiveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InterventionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.StudentTableAdapter
        Me.StudentBehaviorTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.StudentBehaviorTableAdapter
        Me.BehaviorTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.BehaviorTableAdapter
        Me.CustomBehaviorTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.BehaviorTableAdapter
        Me.GoalTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.GoalTableAdapter
        Me.CustomGoalTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.GoalTableAdapter
        Me.ObjectiveTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.ObjectiveTableAdapter
        Me.CustomObjectiveTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.ObjectiveTableAdapter
        Me.InterventionTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.InterventionTableAdapter
        Me.CustomInterventionTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.InterventionTableAdapter
        Me.StudentGoalTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.StudentGoalTableAdapter
        Me.StudentObjectiveTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.StudentObjectiveTableAdapter
        Me.StudentInterventionTableAdapter = New DEMO.BIM_DataDataSetTableAdapters.StudentInterventionTableAdapter
        Me.StudentBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.StudentBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripStudentSearch = New System.Windows.Forms.ToolStripComboBox
        Me.tabBIM = New System.Windows.Forms.TabControl
        Me.pgeStudents = New DEMO.EnterFromOutsideTabPage
        Me.pgeStudentBehaviors = New DEMO.EnterFromOutsideTabPage
        Me.pgeStudentGoal = New DEMO.EnterFromOutsideTabPage
        Me.pgeStudentObjective = New DEMO.EnterFromOutsideTabPage
        Me.pgeStudentIntervention = New DEMO.EnterFromOutsideTabPage
        Me.pgeReports = New DEMO.EnterFromOutsideTabPage
        Me.pgeCustom = New DEMO.EnterFromOutsideTabPage
        Me.pgeAppendix = New DEMO.EnterFromOutsideTabPage
        Label1 = New System.Windows.Forms.Label
        Me.txtStudentID = New System.Windows.Forms.TextBox
        Label2 = New System.Windows.Forms.Label
        Me.StudentFirstNameTextBox = New System.Windows.Forms.TextBox
        Label3 = New System.Windows.Forms.Label
        Me.StudentLastNameTextBox = New System.Windows.Forms.TextBox
        Label4 = New System.Windows.Forms.Label
        Me.StudentNumberTextBox = New System.Windows.Forms.TextBox
        Label5 = New System.Windows.Forms.Label
        Me.GenderComboBox = New System.Windows.Forms.ComboBox
        Label6 = New System.Windows.Forms.Label
        Me.SchoolTextBox = New System.Windows.Forms.TextBox
        Label7 = New System.Windows.Forms.Label
        Me.ClassTextBox = New System.Windows.Forms.TextBox
        Label8 = New System.Windows.Forms.Label
        Me.GradeTextBox = New System.Windows.Forms.TextBox
        Label9 = New System.Windows.Forms.Label
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Label10 = New System.Windows.Forms.Label
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Label11 = New System.Windows.Forms.Label
        Me.ParentsTextBox = New System.Windows.Forms.TextBox
        Label12 = New System.Windows.Forms.Label
        Me.TeamMembersTextBox = New System.Windows.Forms.TextBox
        Label13 = New System.Windows.Forms.Label
        Me.dtBirthdate = New System.Windows.Forms.DateTimePicker
        Me.grpObservationDate = New System.Windows.Forms.GroupBox
        Label14 = New System.Windows.Forms.Label
        Me.dtObservationDate = New System.Windows.Forms.DateTimePicker
        Label15 = New System.Windows.Forms.Label
        Me.txtAgeYears = New System.Windows.Forms.TextBox
        Label16 = New System.Windows.Forms.Label
        Me.txtAgeMonths = New System.Windows.Forms.TextBox
        Label17 = New System.Windows.Forms.Label
        Me.txtAgeDays = New System.Windows.Forms.TextBox
        Label18 = New System.Windows.Forms.Label
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.btnGoToStudentBehaviors = New System.Windows.Forms.Button
        Me.btnAbout = New System.Windows.Forms.Button
        Me.btnUsersGuide = New System.Windows.Forms.Button
        Label19 = New System.Windows.Forms.Label
        Me.stdBehaviorDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAddStudentBehavior = New System.Windows.Forms.Button
        Me.btnRemoveStudentBehavior = New System.Windows.Forms.Button
        Label20 = New System.Windows.Forms.Label
        Me.StudentBehaviorDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnGoToStudents = New System.Windows.Forms.Button
        Me.btnAddCustomBehaviorFromStudentBehavior = New System.Windows.Forms.Button
        Me.btnGoToStudentGoals = New System.Windows.Forms.Button
        Label21 = New System.Windows.Forms.Label
        Me.dgvStudentBehaviorOnGoals = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label22 = New System.Windows.Forms.Label
        Me.stdGoalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAddGoal = New System.Windows.Forms.Button
        Me.btnRemoveGoal = New System.Windows.Forms.Button
        Label23 = New System.Windows.Forms.Label
        Me.StudentGoalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnGoToStudentBehaviorsFromGoals = New System.Windows.Forms.Button
        Me.btnAddCustomGoalFromStudentGoals = New System.Windows.Forms.Button
        Me.btnGoToStudentObjectives = New System.Windows.Forms.Button
        Label24 = New System.Windows.Forms.Label
        Me.dgvStudentBehaviorOnObjectives = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label25 = New System.Windows.Forms.Label
        Me.stdObjectiveDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAddObjectives = New System.Windows.Forms.Button
        Me.btnRemoveObjectives = New System.Windows.Forms.Button
        Label26 = New System.Windows.Forms.Label
        Me.StudentObjectiveDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnGoToStudentBehaviorsFromObjectives = New System.Windows.Forms.Button
        Me.btnAddCustomObjectivesFromStudentObjectives = New System.Windows.Forms.Button
        Me.btnGoToStudentInterventions = New System.Windows.Forms.Button
        Label27 = New System.Windows.Forms.Label
        Me.dgvStudentBehaviorOnInterventions = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label28 = New System.Windows.Forms.Label
        Me.stdInterventionDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAddIntervention = New System.Windows.Forms.Button
        Me.btnRemoveIntervention = New System.Windows.Forms.Button
        Label29 = New System.Windows.Forms.Label
        Me.StudentInterventionDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterventionDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnReturnToStudentBehaviorFromInterventions = New System.Windows.Forms.Button
        Me.btnAddCustomInterventionsFromStudentInterventions = New System.Windows.Forms.Button
        Me.btnGoToReports = New System.Windows.Forms.Button
        Label30 = New System.Windows.Forms.Label
        Me.dtInterventionDate = New System.Windows.Forms.DateTimePicker
        Label31 = New System.Windows.Forms.Label
        Me.cmbReport = New System.Windows.Forms.ComboBox
        Label32 = New System.Windows.Forms.Label
        Me.txtRptStudentFirstName = New System.Windows.Forms.TextBox
        Me.pnlStudentHistory = New System.Windows.Forms.Panel
        Me.dgvStudentBehaviorOnStudentHistory = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbParentConcern = New System.Windows.Forms.GroupBox
        Me.rbHistoryConcernYes = New System.Windows.Forms.RadioButton
        Me.rbHistoryConcernNo = New System.Windows.Forms.RadioButton
        Me.gbRepeatGrade = New System.Windows.Forms.GroupBox
        Me.rbRepeatGradeYes = New System.Windows.Forms.RadioButton
        Me.rbRepeatGradeNo = New System.Windows.Forms.RadioButton
        Label33 = New System.Windows.Forms.Label
        Me.WhenRepeatedTextBox = New System.Windows.Forms.TextBox
        Label34 = New System.Windows.Forms.Label
        Me.txtVisionScreening = New System.Windows.Forms.TextBox
        Label35 = New System.Windows.Forms.Label
        Me.txtHearingScreening = New System.Windows.Forms.TextBox
        Label36 = New System.Windows.Forms.Label
        Me.dgvStudentInterventionOnStudentHistory = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterventionDecisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label37 = New System.Windows.Forms.Label
        Me.txtInterventionDecision = New System.Windows.Forms.TextBox
        Me.gbInterventionSuccess = New System.Windows.Forms.GroupBox
        Me.rbInterventionOutcomeYes = New System.Windows.Forms.RadioButton
        Me.rbInterventionOutcomeNo = New System.Windows.Forms.RadioButton
        Me.btnViewInterventionStrategiesRpt = New System.Windows.Forms.Button
        Me.pnlBehaviorAssessment = New DEMO.EnterFromOutsidePanel
        Me.dgvStudentBehaviorOnAssessment = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label38 = New System.Windows.Forms.Label
        Me.StudentIDTextBox = New System.Windows.Forms.TextBox
        Label39 = New System.Windows.Forms.Label
        Me.txtAssessor = New System.Windows.Forms.TextBox
        Label40 = New System.Windows.Forms.Label
        Me.InformationSourceComboBox = New System.Windows.Forms.ComboBox
        Label41 = New System.Windows.Forms.Label
        Me.TimeOfDayComboBox = New System.Windows.Forms.ComboBox
        Label42 = New System.Windows.Forms.Label
        Me.DurationComboBox = New System.Windows.Forms.ComboBox
        Label43 = New System.Windows.Forms.Label
        Me.IntensityComboBox = New System.Windows.Forms.ComboBox
        Label44 = New System.Windows.Forms.Label
        Me.FrequencyComboBox = New System.Windows.Forms.ComboBox
        Me.tabFBAproperties = New System.Windows.Forms.TabControl
        Me.tabSetting = New System.Windows.Forms.TabPage
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.tabAntecedent = New System.Windows.Forms.TabPage
        Me.lstAntecedent = New System.Windows.Forms.ListView
        Me.tabFunction = New System.Windows.Forms.TabPage
        Me.lstFunction = New System.Windows.Forms.ListView
        Me.tabOutcome = New System.Windows.Forms.TabPage
        Me.lstOutcome = New System.Windows.Forms.ListView
        Label45 = New System.Windows.Forms.Label
        Me.txtSetting = New System.Windows.Forms.TextBox
        Me.txtSettingText = New System.Windows.Forms.RichTextBox
        Label46 = New System.Windows.Forms.Label
        Me.txtAntecedent = New System.Windows.Forms.TextBox
        Me.txtAntecedentText = New System.Windows.Forms.RichTextBox
        Label47 = New System.Windows.Forms.Label
        Me.txtFunction = New System.Windows.Forms.TextBox
        Me.txtFunctionText = New System.Windows.Forms.RichTextBox
        Label48 = New System.Windows.Forms.Label
        Me.txtOutcome = New System.Windows.Forms.TextBox
        Me.txtOutcomeText = New System.Windows.Forms.RichTextBox
        Label49 = New System.Windows.Forms.Label
        Me.txtEducationalImpact = New System.Windows.Forms.TextBox
        Label50 = New System.Windows.Forms.Label
        Me.txtEvaluationResults = New System.Windows.Forms.TextBox
        Me.btnViewFunctionalBehaviorRpt = New System.Windows.Forms.Button
        Label51 = New System.Windows.Forms.Label
        Me.CustomBehaviorDataGridView = New System.Windows.Forms.DataGridView
        Me.BehaviorNumberDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label52 = New System.Windows.Forms.Label
        Me.txtCustomBehaviorNumber = New System.Windows.Forms.RichTextBox
        Label53 = New System.Windows.Forms.Label
        Me.txtCustomBehaviorIndicator = New System.Windows.Forms.RichTextBox
        Me.txtCustomBehaviorDescription = New System.Windows.Forms.RichTextBox
        Me.btnAddCustomBehavior = New System.Windows.Forms.Button
        Me.btnEditCustomBehavior = New System.Windows.Forms.Button
        Me.tabCustom = New System.Windows.Forms.TabControl
        Me.pgeCustomGoals = New DEMO.EnterFromOutsideTabPage
        Me.GoalDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label54 = New System.Windows.Forms.Label
        Me.txtCustomGoalNumber = New System.Windows.Forms.RichTextBox
        Label55 = New System.Windows.Forms.Label
        Me.txtCustomGoalIndicator = New System.Windows.Forms.RichTextBox
        Me.txtCustomGoalDescription = New System.Windows.Forms.RichTextBox
        Me.btnAddCustomGoal = New System.Windows.Forms.Button
        Me.btnEditCustomGoal = New System.Windows.Forms.Button
        Me.pgeCustomObjectives = New DEMO.EnterFromOutsideTabPage
        Me.ObjectiveDataGridView = New System.Windows.Forms.DataGridView
        Me.ONumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OCustom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ODescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label56 = New System.Windows.Forms.Label
        Me.txtCustomObjectiveNumber = New System.Windows.Forms.RichTextBox
        Label57 = New System.Windows.Forms.Label
        Me.txtCustomObjectiveIndicator = New System.Windows.Forms.RichTextBox
        Me.txtCustomObjectiveDescription = New System.Windows.Forms.RichTextBox
        Me.btnAddCustomObjective = New System.Windows.Forms.Button
        Me.btnEditCustomObjective = New System.Windows.Forms.Button
        Me.pgeCustomInterventions = New DEMO.EnterFromOutsideTabPage
        Me.InterventionDataGridView = New System.Windows.Forms.DataGridView
        Me.Number = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UCustom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label58 = New System.Windows.Forms.Label
        Me.txtCustomInterventionNumber = New System.Windows.Forms.RichTextBox
        Label59 = New System.Windows.Forms.Label
        Me.txtCustomInterventionIndicator = New System.Windows.Forms.RichTextBox
        Me.txtCustomInterventionDescription = New System.Windows.Forms.RichTextBox
        Me.btnAddCustomIntervention = New System.Windows.Forms.Button
        Me.btnEditCustomIntervention = New System.Windows.Forms.Button
        Label60 = New System.Windows.Forms.Label
        Me.lstAppendix = New System.Windows.Forms.ListBox
        Me.btnPrintAppendix = New System.Windows.Forms.Button
        Me.pdfPictureBox = New System.Windows.Forms.PictureBox
        CType(Me.BIM_DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBehaviorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBehaviorStudentGoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBehaviorStudentObjectiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBehaviorStudentInterventionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorGoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorObjectiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorInterventionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObjectiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterventionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StudentBindingNavigator.SuspendLayout()
        CType(Me.stdBehaviorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBehaviorDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentBehaviorOnGoals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stdGoalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentGoalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentBehaviorOnObjectives, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stdObjectiveDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentObjectiveDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentBehaviorOnInterventions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stdInterventionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentInterventionDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentBehaviorOnStudentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentInterventionOnStudentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStudentBehaviorOnAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBehaviorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObjectiveDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterventionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pdfPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBIM.SuspendLayout()
        Me.pgeStudents.SuspendLayout()
        Me.pgeStudentBehaviors.SuspendLayout()
        Me.pgeStudentGoal.SuspendLayout()
        Me.pgeStudentObjective.SuspendLayout()
        Me.pgeStudentIntervention.SuspendLayout()
        Me.pgeReports.SuspendLayout()
        Me.pgeCustom.SuspendLayout()
        Me.pgeAppendix.SuspendLayout()
        Me.grpObservationDate.SuspendLayout()
        Me.pnlStudentHistory.SuspendLayout()
        Me.gbParentConcern.SuspendLayout()
        Me.gbRepeatGrade.SuspendLayout()
        Me.gbInterventionSuccess.SuspendLayout()
        Me.pnlBehaviorAssessment.SuspendLayout()
        Me.tabFBAproperties.SuspendLayout()
        Me.tabSetting.SuspendLayout()
        Me.tabAntecedent.SuspendLayout()
        Me.tabFunction.SuspendLayout()
        Me.tabOutcome.SuspendLayout()
        Me.tabCustom.SuspendLayout()
        Me.pgeCustomGoals.SuspendLayout()
        Me.pgeCustomObjectives.SuspendLayout()
        Me.pgeCustomInterventions.SuspendLayout()
        Me.SuspendLayout()
        '
        'BIM_DataDataSet
        '
        Me.BIM_DataDataSet.DataSetName = "BIM_DataDataSet"
        Me.BIM_DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataSource = Me.BIM_DataDataSet
        Me.StudentBindingSource.DataMember = "Student"
        '
        'StudentBehaviorBindingSource
        '
        Me.StudentBehaviorBindingSource.DataSource = Me.StudentBindingSource
        Me.StudentBehaviorBindingSource.DataMember = "StudentStudentBehavior"
        '
        'StudentBehaviorStudentGoalBindingSource
        '
        CType(Me.StudentBehaviorStudentGoalBindingSource, DEMO.RelationBindingSource).Follow(Me.StudentBehaviorBindingSource, Me.BIM_DataDataSet.Relations("StudentBehaviorStudentGoal"))
        '
        'StudentBehaviorStudentObjectiveBindingSource
        '
        CType(Me.StudentBehaviorStudentObjectiveBindingSource, DEMO.RelationBindingSource).Follow(Me.StudentBehaviorBindingSource, Me.BIM_DataDataSet.Relations("StudentBehaviorStudentObjective"))
        '
        'StudentBehaviorStudentInterventionBindingSource
        '
        CType(Me.StudentBehaviorStudentInterventionBindingSource, DEMO.RelationBindingSource).Follow(Me.StudentBehaviorBindingSource, Me.BIM_DataDataSet.Relations("StudentBehaviorStudentIntervention"))
        '
        'BehaviorBindingSource
        '
        Me.BehaviorBindingSource.DataSource = Me.BIM_DataDataSet
        Me.BehaviorBindingSource.DataMember = "Behavior"
        '
        'BehaviorGoalBindingSource
        '
        CType(Me.BehaviorGoalBindingSource, DEMO.RelationBindingSource).Follow(Me.BehaviorBindingSource, Me.BIM_DataDataSet.Relations("BehaviorGoal"))
        '
        'BehaviorObjectiveBindingSource
        '
        CType(Me.BehaviorObjectiveBindingSource, DEMO.RelationBindingSource).Follow(Me.BehaviorBindingSource, Me.BIM_DataDataSet.Relations("BehaviorObjective"))
        '
        'BehaviorInterventionBindingSource
        '
        CType(Me.BehaviorInterventionBindingSource, DEMO.RelationBindingSource).Follow(Me.BehaviorBindingSource, Me.BIM_DataDataSet.Relations("BehaviorIntervention"))
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = Me.BIM_DataDataSet
        Me.GoalBindingSource.DataMember = "Goal"
        '
        'ObjectiveBindingSource
        '
        Me.ObjectiveBindingSource.DataSource = Me.BIM_DataDataSet
        Me.ObjectiveBindingSource.DataMember = "Objective"
        '
        'InterventionBindingSource
        '
        Me.InterventionBindingSource.DataSource = Me.BIM_DataDataSet
        Me.InterventionBindingSource.DataMember = "Intervention"
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'StudentBehaviorTableAdapter
        '
        Me.StudentBehaviorTableAdapter.ClearBeforeFill = True
        '
        'BehaviorTableAdapter
        '
        Me.BehaviorTableAdapter.ClearBeforeFill = True
        '
        'CustomBehaviorTableAdapter
        '
        Me.CustomBehaviorTableAdapter.ClearBeforeFill = True
        '
        'GoalTableAdapter
        '
        Me.GoalTableAdapter.ClearBeforeFill = True
        '
        'CustomGoalTableAdapter
        '
        Me.CustomGoalTableAdapter.ClearBeforeFill = True
        '
        'ObjectiveTableAdapter
        '
        Me.ObjectiveTableAdapter.ClearBeforeFill = True
        '
        'CustomObjectiveTableAdapter
        '
        Me.CustomObjectiveTableAdapter.ClearBeforeFill = True
        '
        'InterventionTableAdapter
        '
        Me.InterventionTableAdapter.ClearBeforeFill = True
        '
        'CustomInterventionTableAdapter
        '
        Me.CustomInterventionTableAdapter.ClearBeforeFill = True
        '
        'StudentGoalTableAdapter
        '
        Me.StudentGoalTableAdapter.ClearBeforeFill = True
        '
        'StudentObjectiveTableAdapter
        '
        Me.StudentObjectiveTableAdapter.ClearBeforeFill = True
        '
        'StudentInterventionTableAdapter
        '
        Me.StudentInterventionTableAdapter.ClearBeforeFill = True
        '
        'StudentBindingNavigator
        '
        Me.StudentBindingNavigator.AddNewItem = Nothing
        Me.StudentBindingNavigator.BindingSource = Me.StudentBindingSource
        Me.StudentBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StudentBindingNavigator.DeleteItem = Nothing
        Me.StudentBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StudentBindingNavigatorSaveItem, Me.ToolStripLabel1, Me.ToolStripStudentSearch})
        Me.StudentBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StudentBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StudentBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StudentBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StudentBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StudentBindingNavigator.Name = "StudentBindingNavigator"
        Me.StudentBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StudentBindingNavigator.Size = New System.Drawing.Size(1024, 25)
        Me.StudentBindingNavigator.TabIndex = 1
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Text = "Add"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'StudentBindingNavigatorSaveItem
        '
        Me.StudentBindingNavigatorSaveItem.Name = "StudentBindingNavigatorSaveItem"
        Me.StudentBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.StudentBindingNavigatorSaveItem.Text = "Save"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Search"
        '
        'ToolStripStudentSearch
        '
        Me.ToolStripStudentSearch.Name = "ToolStripStudentSearch"
        Me.ToolStripStudentSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripStudentSearch.Size = New System.Drawing.Size(160, 25)
        '
        'tabBIM
        '
        Me.tabBIM.Controls.Add(Me.pgeStudents)
        Me.tabBIM.Controls.Add(Me.pgeStudentBehaviors)
        Me.tabBIM.Controls.Add(Me.pgeStudentGoal)
        Me.tabBIM.Controls.Add(Me.pgeStudentObjective)
        Me.tabBIM.Controls.Add(Me.pgeStudentIntervention)
        Me.tabBIM.Controls.Add(Me.pgeReports)
        Me.tabBIM.Controls.Add(Me.pgeCustom)
        Me.tabBIM.Controls.Add(Me.pgeAppendix)
        Me.tabBIM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBIM.Location = New System.Drawing.Point(0, 25)
        Me.tabBIM.Name = "tabBIM"
        Me.tabBIM.SelectedIndex = 0
        Me.tabBIM.Size = New System.Drawing.Size(1024, 695)
        '
        'pgeStudents
        '
        Me.pgeStudents.Controls.Add(Label1)
        Me.pgeStudents.Controls.Add(Me.txtStudentID)
        Me.pgeStudents.Controls.Add(Label2)
        Me.pgeStudents.Controls.Add(Me.StudentFirstNameTextBox)
        Me.pgeStudents.Controls.Add(Label3)
        Me.pgeStudents.Controls.Add(Me.StudentLastNameTextBox)
        Me.pgeStudents.Controls.Add(Label4)
        Me.pgeStudents.Controls.Add(Me.StudentNumberTextBox)
        Me.pgeStudents.Controls.Add(Label5)
        Me.pgeStudents.Controls.Add(Me.GenderComboBox)
        Me.pgeStudents.Controls.Add(Label6)
        Me.pgeStudents.Controls.Add(Me.SchoolTextBox)
        Me.pgeStudents.Controls.Add(Label7)
        Me.pgeStudents.Controls.Add(Me.ClassTextBox)
        Me.pgeStudents.Controls.Add(Label8)
        Me.pgeStudents.Controls.Add(Me.GradeTextBox)
        Me.pgeStudents.Controls.Add(Label9)
        Me.pgeStudents.Controls.Add(Me.CityTextBox)
        Me.pgeStudents.Controls.Add(Label10)
        Me.pgeStudents.Controls.Add(Me.StateTextBox)
        Me.pgeStudents.Controls.Add(Label11)
        Me.pgeStudents.Controls.Add(Me.ParentsTextBox)
        Me.pgeStudents.Controls.Add(Label12)
        Me.pgeStudents.Controls.Add(Me.TeamMembersTextBox)
        Me.pgeStudents.Controls.Add(Label13)
        Me.pgeStudents.Controls.Add(Me.dtBirthdate)
        Me.pgeStudents.Controls.Add(Me.grpObservationDate)
        Me.pgeStudents.Controls.Add(Label18)
        Me.pgeStudents.Controls.Add(Me.NotesTextBox)
        Me.pgeStudents.Controls.Add(Me.btnGoToStudentBehaviors)
        Me.pgeStudents.Controls.Add(Me.btnAbout)
        Me.pgeStudents.Controls.Add(Me.btnUsersGuide)
        Me.pgeStudents.Location = New System.Drawing.Point(4, 22)
        Me.pgeStudents.Name = "pgeStudents"
        Me.pgeStudents.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeStudents.Size = New System.Drawing.Size(1016, 669)
        Me.pgeStudents.TabIndex = 0
        Me.pgeStudents.Text = "Students"
        Me.pgeStudents.UseVisualStyleBackColor = True
        '
        'pgeStudentBehaviors
        '
        Me.pgeStudentBehaviors.Controls.Add(Label19)
        Me.pgeStudentBehaviors.Controls.Add(Me.stdBehaviorDataGridView)
        Me.pgeStudentBehaviors.Controls.Add(Me.btnAddStudentBehavior)
        Me.pgeStudentBehaviors.Controls.Add(Me.btnRemoveStudentBehavior)
        Me.pgeStudentBehaviors.Controls.Add(Label20)
        Me.pgeStudentBehaviors.Controls.Add(Me.StudentBehaviorDataGridView1)
        Me.pgeStudentBehaviors.Controls.Add(Me.btnGoToStudents)
        Me.pgeStudentBehaviors.Controls.Add(Me.btnAddCustomBehaviorFromStudentBehavior)
        Me.pgeStudentBehaviors.Controls.Add(Me.btnGoToStudentGoals)
        Me.pgeStudentBehaviors.Location = New System.Drawing.Point(4, 22)
        Me.pgeStudentBehaviors.Name = "pgeStudentBehaviors"
        Me.pgeStudentBehaviors.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeStudentBehaviors.Size = New System.Drawing.Size(1016, 669)
        Me.pgeStudentBehaviors.TabIndex = 1
        Me.pgeStudentBehaviors.Text = "Behaviors"
        Me.pgeStudentBehaviors.UseVisualStyleBackColor = True
        '
        'pgeStudentGoal
        '
        Me.pgeStudentGoal.Controls.Add(Label21)
        Me.pgeStudentGoal.Controls.Add(Me.dgvStudentBehaviorOnGoals)
        Me.pgeStudentGoal.Controls.Add(Label22)
        Me.pgeStudentGoal.Controls.Add(Me.stdGoalDataGridView)
        Me.pgeStudentGoal.Controls.Add(Me.btnAddGoal)
        Me.pgeStudentGoal.Controls.Add(Me.btnRemoveGoal)
        Me.pgeStudentGoal.Controls.Add(Label23)
        Me.pgeStudentGoal.Controls.Add(Me.StudentGoalDataGridView)
        Me.pgeStudentGoal.Controls.Add(Me.btnGoToStudentBehaviorsFromGoals)
        Me.pgeStudentGoal.Controls.Add(Me.btnAddCustomGoalFromStudentGoals)
        Me.pgeStudentGoal.Controls.Add(Me.btnGoToStudentObjectives)
        Me.pgeStudentGoal.Location = New System.Drawing.Point(4, 22)
        Me.pgeStudentGoal.Name = "pgeStudentGoal"
        Me.pgeStudentGoal.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeStudentGoal.Size = New System.Drawing.Size(1016, 669)
        Me.pgeStudentGoal.TabIndex = 2
        Me.pgeStudentGoal.Text = "Goals"
        Me.pgeStudentGoal.UseVisualStyleBackColor = True
        '
        'pgeStudentObjective
        '
        Me.pgeStudentObjective.Controls.Add(Label24)
        Me.pgeStudentObjective.Controls.Add(Me.dgvStudentBehaviorOnObjectives)
        Me.pgeStudentObjective.Controls.Add(Label25)
        Me.pgeStudentObjective.Controls.Add(Me.stdObjectiveDataGridView)
        Me.pgeStudentObjective.Controls.Add(Me.btnAddObjectives)
        Me.pgeStudentObjective.Controls.Add(Me.btnRemoveObjectives)
        Me.pgeStudentObjective.Controls.Add(Label26)
        Me.pgeStudentObjective.Controls.Add(Me.StudentObjectiveDataGridView)
        Me.pgeStudentObjective.Controls.Add(Me.btnGoToStudentBehaviorsFromObjectives)
        Me.pgeStudentObjective.Controls.Add(Me.btnAddCustomObjectivesFromStudentObjectives)
        Me.pgeStudentObjective.Controls.Add(Me.btnGoToStudentInterventions)
        Me.pgeStudentObjective.Location = New System.Drawing.Point(4, 22)
        Me.pgeStudentObjective.Name = "pgeStudentObjective"
        Me.pgeStudentObjective.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeStudentObjective.Size = New System.Drawing.Size(1016, 669)
        Me.pgeStudentObjective.TabIndex = 3
        Me.pgeStudentObjective.Text = "Objectives"
        Me.pgeStudentObjective.UseVisualStyleBackColor = True
        '
        'pgeStudentIntervention
        '
        Me.pgeStudentIntervention.Controls.Add(Label27)
        Me.pgeStudentIntervention.Controls.Add(Me.dgvStudentBehaviorOnInterventions)
        Me.pgeStudentIntervention.Controls.Add(Label28)
        Me.pgeStudentIntervention.Controls.Add(Me.stdInterventionDataGridView)
        Me.pgeStudentIntervention.Controls.Add(Me.btnAddIntervention)
        Me.pgeStudentIntervention.Controls.Add(Me.btnRemoveIntervention)
        Me.pgeStudentIntervention.Controls.Add(Label29)
        Me.pgeStudentIntervention.Controls.Add(Me.StudentInterventionDataGridView1)
        Me.pgeStudentIntervention.Controls.Add(Me.btnReturnToStudentBehaviorFromInterventions)
        Me.pgeStudentIntervention.Controls.Add(Me.btnAddCustomInterventionsFromStudentInterventions)
        Me.pgeStudentIntervention.Controls.Add(Me.btnGoToReports)
        Me.pgeStudentIntervention.Controls.Add(Label30)
        Me.pgeStudentIntervention.Controls.Add(Me.dtInterventionDate)
        Me.pgeStudentIntervention.Location = New System.Drawing.Point(4, 22)
        Me.pgeStudentIntervention.Name = "pgeStudentIntervention"
        Me.pgeStudentIntervention.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeStudentIntervention.Size = New System.Drawing.Size(1016, 669)
        Me.pgeStudentIntervention.TabIndex = 4
        Me.pgeStudentIntervention.Text = "Interventions"
        Me.pgeStudentIntervention.UseVisualStyleBackColor = True
        '
        'pgeReports
        '
        Me.pgeReports.Controls.Add(Label31)
        Me.pgeReports.Controls.Add(Me.cmbReport)
        Me.pgeReports.Controls.Add(Label32)
        Me.pgeReports.Controls.Add(Me.txtRptStudentFirstName)
        Me.pgeReports.Controls.Add(Me.pnlStudentHistory)
        Me.pgeReports.Controls.Add(Me.pnlBehaviorAssessment)
        Me.pgeReports.Location = New System.Drawing.Point(4, 22)
        Me.pgeReports.Name = "pgeReports"
        Me.pgeReports.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeReports.Size = New System.Drawing.Size(1016, 669)
        Me.pgeReports.TabIndex = 5
        Me.pgeReports.Text = "Reports"
        Me.pgeReports.UseVisualStyleBackColor = True
        '
        'pgeCustom
        '
        Me.pgeCustom.Controls.Add(Label51)
        Me.pgeCustom.Controls.Add(Me.CustomBehaviorDataGridView)
        Me.pgeCustom.Controls.Add(Label52)
        Me.pgeCustom.Controls.Add(Me.txtCustomBehaviorNumber)
        Me.pgeCustom.Controls.Add(Label53)
        Me.pgeCustom.Controls.Add(Me.txtCustomBehaviorIndicator)
        Me.pgeCustom.Controls.Add(Me.txtCustomBehaviorDescription)
        Me.pgeCustom.Controls.Add(Me.btnAddCustomBehavior)
        Me.pgeCustom.Controls.Add(Me.btnEditCustomBehavior)
        Me.pgeCustom.Controls.Add(Me.tabCustom)
        Me.pgeCustom.Location = New System.Drawing.Point(4, 22)
        Me.pgeCustom.Name = "pgeCustom"
        Me.pgeCustom.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeCustom.Size = New System.Drawing.Size(1016, 669)
        Me.pgeCustom.TabIndex = 6
        Me.pgeCustom.Text = "Custom"
        Me.pgeCustom.UseVisualStyleBackColor = True
        '
        'pgeAppendix
        '
        Me.pgeAppendix.Controls.Add(Label60)
        Me.pgeAppendix.Controls.Add(Me.lstAppendix)
        Me.pgeAppendix.Controls.Add(Me.btnPrintAppendix)
        Me.pgeAppendix.Controls.Add(Me.pdfPictureBox)
        Me.pgeAppendix.Location = New System.Drawing.Point(4, 22)
        Me.pgeAppendix.Name = "pgeAppendix"
        Me.pgeAppendix.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeAppendix.Size = New System.Drawing.Size(1016, 669)
        Me.pgeAppendix.TabIndex = 7
        Me.pgeAppendix.Text = "Appendix"
        Me.pgeAppendix.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(20, 23)
        Label1.Name = "Label1"
        Label1.TabIndex = 0
        Label1.Text = "Student ID"
        '
        'txtStudentID
        '
        Me.txtStudentID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StudentID", True) With {.FormattingEnabled = True})
        Me.txtStudentID.Location = New System.Drawing.Point(130, 20)
        Me.txtStudentID.Name = "txtStudentID"
        Me.txtStudentID.ReadOnly = True
        Me.txtStudentID.Size = New System.Drawing.Size(100, 20)
        Me.txtStudentID.TabIndex = 1
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(20, 53)
        Label2.Name = "Label2"
        Label2.TabIndex = 2
        Label2.Text = "First name"
        '
        'StudentFirstNameTextBox
        '
        Me.StudentFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StudentFirstName", True) With {.FormattingEnabled = True})
        Me.StudentFirstNameTextBox.Location = New System.Drawing.Point(130, 50)
        Me.StudentFirstNameTextBox.Name = "StudentFirstNameTextBox"
        Me.StudentFirstNameTextBox.Size = New System.Drawing.Size(300, 20)
        Me.StudentFirstNameTextBox.TabIndex = 3
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(20, 83)
        Label3.Name = "Label3"
        Label3.TabIndex = 4
        Label3.Text = "Last name"
        '
        'StudentLastNameTextBox
        '
        Me.StudentLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StudentLastName", True) With {.FormattingEnabled = True})
        Me.StudentLastNameTextBox.Location = New System.Drawing.Point(130, 80)
        Me.StudentLastNameTextBox.Name = "StudentLastNameTextBox"
        Me.StudentLastNameTextBox.Size = New System.Drawing.Size(300, 20)
        Me.StudentLastNameTextBox.TabIndex = 5
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(20, 113)
        Label4.Name = "Label4"
        Label4.TabIndex = 6
        Label4.Text = "Student number"
        '
        'StudentNumberTextBox
        '
        Me.StudentNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StudentNumber", True) With {.FormattingEnabled = True})
        Me.StudentNumberTextBox.Location = New System.Drawing.Point(130, 110)
        Me.StudentNumberTextBox.Name = "StudentNumberTextBox"
        Me.StudentNumberTextBox.Size = New System.Drawing.Size(300, 20)
        Me.StudentNumberTextBox.TabIndex = 7
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(20, 143)
        Label5.Name = "Label5"
        Label5.TabIndex = 8
        Label5.Text = "Gender"
        '
        'GenderComboBox
        '
        Me.GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Gender", True) With {.FormattingEnabled = True})
        Me.GenderComboBox.FormattingEnabled = True
        Me.GenderComboBox.Items.AddRange(New Object() {"Male", "Female"})
        Me.GenderComboBox.Location = New System.Drawing.Point(130, 140)
        Me.GenderComboBox.Name = "GenderComboBox"
        Me.GenderComboBox.Size = New System.Drawing.Size(150, 21)
        Me.GenderComboBox.TabIndex = 9
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(20, 173)
        Label6.Name = "Label6"
        Label6.TabIndex = 10
        Label6.Text = "School"
        '
        'SchoolTextBox
        '
        Me.SchoolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "School", True) With {.FormattingEnabled = True})
        Me.SchoolTextBox.Location = New System.Drawing.Point(130, 170)
        Me.SchoolTextBox.Name = "SchoolTextBox"
        Me.SchoolTextBox.Size = New System.Drawing.Size(300, 20)
        Me.SchoolTextBox.TabIndex = 11
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(20, 203)
        Label7.Name = "Label7"
        Label7.TabIndex = 12
        Label7.Text = "Class"
        '
        'ClassTextBox
        '
        Me.ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Class", True) With {.FormattingEnabled = True})
        Me.ClassTextBox.Location = New System.Drawing.Point(130, 200)
        Me.ClassTextBox.Name = "ClassTextBox"
        Me.ClassTextBox.Size = New System.Drawing.Size(300, 20)
        Me.ClassTextBox.TabIndex = 13
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(20, 233)
        Label8.Name = "Label8"
        Label8.TabIndex = 14
        Label8.Text = "Grade"
        '
        'GradeTextBox
        '
        Me.GradeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Grade", True) With {.FormattingEnabled = True})
        Me.GradeTextBox.Location = New System.Drawing.Point(130, 230)
        Me.GradeTextBox.Name = "GradeTextBox"
        Me.GradeTextBox.Size = New System.Drawing.Size(300, 20)
        Me.GradeTextBox.TabIndex = 15
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(20, 263)
        Label9.Name = "Label9"
        Label9.TabIndex = 16
        Label9.Text = "City"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "City", True) With {.FormattingEnabled = True})
        Me.CityTextBox.Location = New System.Drawing.Point(130, 260)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(300, 20)
        Me.CityTextBox.TabIndex = 17
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(20, 293)
        Label10.Name = "Label10"
        Label10.TabIndex = 18
        Label10.Text = "State"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "State", True) With {.FormattingEnabled = True})
        Me.StateTextBox.Location = New System.Drawing.Point(130, 290)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(300, 20)
        Me.StateTextBox.TabIndex = 19
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(20, 323)
        Label11.Name = "Label11"
        Label11.TabIndex = 20
        Label11.Text = "Parents"
        '
        'ParentsTextBox
        '
        Me.ParentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Parents", True) With {.FormattingEnabled = True})
        Me.ParentsTextBox.Location = New System.Drawing.Point(130, 320)
        Me.ParentsTextBox.Name = "ParentsTextBox"
        Me.ParentsTextBox.Size = New System.Drawing.Size(300, 20)
        Me.ParentsTextBox.TabIndex = 21
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(20, 353)
        Label12.Name = "Label12"
        Label12.TabIndex = 22
        Label12.Text = "Team members"
        '
        'TeamMembersTextBox
        '
        Me.TeamMembersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "TeamMembers", True) With {.FormattingEnabled = True})
        Me.TeamMembersTextBox.Location = New System.Drawing.Point(130, 350)
        Me.TeamMembersTextBox.Name = "TeamMembersTextBox"
        Me.TeamMembersTextBox.Size = New System.Drawing.Size(300, 20)
        Me.TeamMembersTextBox.TabIndex = 23
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(480, 23)
        Label13.Name = "Label13"
        Label13.TabIndex = 24
        Label13.Text = "Date of birth"
        '
        'dtBirthdate
        '
        Me.dtBirthdate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StudentBindingSource, "DateOfBirth", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today) With {.FormattingEnabled = True})
        AddHandler Me.dtBirthdate.DataBindings(0).BindingComplete, AddressOf Me.DateWritten
        Me.dtBirthdate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtBirthdate.Location = New System.Drawing.Point(590, 20)
        Me.dtBirthdate.Name = "dtBirthdate"
        Me.dtBirthdate.Size = New System.Drawing.Size(200, 20)
        Me.dtBirthdate.TabIndex = 25
        '
        'grpObservationDate
        '
        Me.grpObservationDate.Controls.Add(Label14)
        Me.grpObservationDate.Controls.Add(Me.dtObservationDate)
        Me.grpObservationDate.Controls.Add(Label15)
        Me.grpObservationDate.Controls.Add(Me.txtAgeYears)
        Me.grpObservationDate.Controls.Add(Label16)
        Me.grpObservationDate.Controls.Add(Me.txtAgeMonths)
        Me.grpObservationDate.Controls.Add(Label17)
        Me.grpObservationDate.Controls.Add(Me.txtAgeDays)
        Me.grpObservationDate.Location = New System.Drawing.Point(480, 60)
        Me.grpObservationDate.Name = "grpObservationDate"
        Me.grpObservationDate.Size = New System.Drawing.Size(330, 110)
        Me.grpObservationDate.TabIndex = 26
        Me.grpObservationDate.Text = "Observation"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(15, 28)
        Label14.Name = "Label14"
        Label14.TabIndex = 0
        Label14.Text = "Date"
        '
        'dtObservationDate
        '
        Me.dtObservationDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StudentBindingSource, "ObservationDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today) With {.FormattingEnabled = True})
        AddHandler Me.dtObservationDate.DataBindings(0).BindingComplete, AddressOf Me.DateWritten
        Me.dtObservationDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtObservationDate.Location = New System.Drawing.Point(110, 25)
        Me.dtObservationDate.Name = "dtObservationDate"
        Me.dtObservationDate.Size = New System.Drawing.Size(200, 20)
        Me.dtObservationDate.TabIndex = 1
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(15, 68)
        Label15.Name = "Label15"
        Label15.TabIndex = 2
        Label15.Text = "Age: years"
        '
        'txtAgeYears
        '
        Me.txtAgeYears.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "AgeAtObservationYears", True) With {.FormattingEnabled = True})
        AddHandler Me.txtAgeYears.DataBindings(0).Parse, AddressOf Me.EmptyAgeIsNull
        Me.txtAgeYears.Location = New System.Drawing.Point(110, 65)
        Me.txtAgeYears.Name = "txtAgeYears"
        Me.txtAgeYears.Size = New System.Drawing.Size(40, 20)
        Me.txtAgeYears.TabIndex = 3
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(155, 68)
        Label16.Name = "Label16"
        Label16.TabIndex = 4
        Label16.Text = "months"
        '
        'txtAgeMonths
        '
        Me.txtAgeMonths.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "AgeAtObservationMonths", True) With {.FormattingEnabled = True})
        AddHandler Me.txtAgeMonths.DataBindings(0).Parse, AddressOf Me.EmptyAgeIsNull
        Me.txtAgeMonths.Location = New System.Drawing.Point(205, 65)
        Me.txtAgeMonths.Name = "txtAgeMonths"
        Me.txtAgeMonths.Size = New System.Drawing.Size(30, 20)
        Me.txtAgeMonths.TabIndex = 5
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(240, 68)
        Label17.Name = "Label17"
        Label17.TabIndex = 6
        Label17.Text = "days"
        '
        'txtAgeDays
        '
        Me.txtAgeDays.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "AgeAtObservationDays", True) With {.FormattingEnabled = True})
        AddHandler Me.txtAgeDays.DataBindings(0).Parse, AddressOf Me.EmptyAgeIsNull
        Me.txtAgeDays.Location = New System.Drawing.Point(275, 65)
        Me.txtAgeDays.Name = "txtAgeDays"
        Me.txtAgeDays.Size = New System.Drawing.Size(30, 20)
        Me.txtAgeDays.TabIndex = 7
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(480, 193)
        Label18.Name = "Label18"
        Label18.TabIndex = 27
        Label18.Text = "Notes"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Notes", True) With {.FormattingEnabled = True})
        Me.NotesTextBox.Location = New System.Drawing.Point(480, 210)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(500, 150)
        Me.NotesTextBox.TabIndex = 28
        '
        'btnGoToStudentBehaviors
        '
        Me.btnGoToStudentBehaviors.Location = New System.Drawing.Point(860, 600)
        Me.btnGoToStudentBehaviors.Name = "btnGoToStudentBehaviors"
        Me.btnGoToStudentBehaviors.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentBehaviors.TabIndex = 29
        Me.btnGoToStudentBehaviors.Text = "Behaviors >>"
        Me.btnGoToStudentBehaviors.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(20, 600)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(120, 25)
        Me.btnAbout.TabIndex = 30
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'btnUsersGuide
        '
        Me.btnUsersGuide.Location = New System.Drawing.Point(150, 600)
        Me.btnUsersGuide.Name = "btnUsersGuide"
        Me.btnUsersGuide.Size = New System.Drawing.Size(120, 25)
        Me.btnUsersGuide.TabIndex = 31
        Me.btnUsersGuide.Text = "User's Guide"
        Me.btnUsersGuide.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(10, 10)
        Label19.Name = "Label19"
        Label19.TabIndex = 0
        Label19.Text = "Behaviors"
        '
        'stdBehaviorDataGridView
        '
        Me.stdBehaviorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.stdBehaviorDataGridView.AllowUserToAddRows = False
        Me.stdBehaviorDataGridView.AllowUserToDeleteRows = False
        Me.stdBehaviorDataGridView.AutoGenerateColumns = False
        Me.stdBehaviorDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.stdBehaviorDataGridView.DataSource = Me.BehaviorBindingSource
        Me.stdBehaviorDataGridView.Location = New System.Drawing.Point(10, 30)
        Me.stdBehaviorDataGridView.Name = "stdBehaviorDataGridView"
        Me.stdBehaviorDataGridView.ReadOnly = True
        Me.stdBehaviorDataGridView.RowHeadersVisible = False
        Me.stdBehaviorDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.stdBehaviorDataGridView.Size = New System.Drawing.Size(450, 550)
        Me.stdBehaviorDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn1.FillWeight = 20
        Me.DataGridViewTextBoxColumn1.HeaderText = "No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Custom"
        Me.DataGridViewTextBoxColumn2.FillWeight = 20
        Me.DataGridViewTextBoxColumn2.HeaderText = "C"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'btnAddStudentBehavior
        '
        Me.btnAddStudentBehavior.Location = New System.Drawing.Point(470, 250)
        Me.btnAddStudentBehavior.Name = "btnAddStudentBehavior"
        Me.btnAddStudentBehavior.Size = New System.Drawing.Size(80, 25)
        Me.btnAddStudentBehavior.TabIndex = 2
        Me.btnAddStudentBehavior.Text = "Add >>"
        Me.btnAddStudentBehavior.UseVisualStyleBackColor = True
        '
        'btnRemoveStudentBehavior
        '
        Me.btnRemoveStudentBehavior.Location = New System.Drawing.Point(470, 290)
        Me.btnRemoveStudentBehavior.Name = "btnRemoveStudentBehavior"
        Me.btnRemoveStudentBehavior.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveStudentBehavior.TabIndex = 3
        Me.btnRemoveStudentBehavior.Text = "<< Remove"
        Me.btnRemoveStudentBehavior.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(560, 10)
        Label20.Name = "Label20"
        Label20.TabIndex = 4
        Label20.Text = "Student's behaviors"
        '
        'StudentBehaviorDataGridView1
        '
        Me.StudentBehaviorDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.StudentBehaviorDataGridView1.AllowUserToAddRows = False
        Me.StudentBehaviorDataGridView1.AllowUserToDeleteRows = False
        Me.StudentBehaviorDataGridView1.AutoGenerateColumns = False
        Me.StudentBehaviorDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StudentBehaviorDataGridView1.DataSource = Me.StudentBehaviorBindingSource
        Me.StudentBehaviorDataGridView1.Location = New System.Drawing.Point(560, 30)
        Me.StudentBehaviorDataGridView1.Name = "StudentBehaviorDataGridView1"
        Me.StudentBehaviorDataGridView1.ReadOnly = True
        Me.StudentBehaviorDataGridView1.RowHeadersVisible = False
        Me.StudentBehaviorDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StudentBehaviorDataGridView1.Size = New System.Drawing.Size(450, 550)
        Me.StudentBehaviorDataGridView1.TabIndex = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn5.FillWeight = 20
        Me.DataGridViewTextBoxColumn5.HeaderText = "No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'btnGoToStudents
        '
        Me.btnGoToStudents.Location = New System.Drawing.Point(10, 600)
        Me.btnGoToStudents.Name = "btnGoToStudents"
        Me.btnGoToStudents.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudents.TabIndex = 6
        Me.btnGoToStudents.Text = "<< Students"
        Me.btnGoToStudents.UseVisualStyleBackColor = True
        '
        'btnAddCustomBehaviorFromStudentBehavior
        '
        Me.btnAddCustomBehaviorFromStudentBehavior.Location = New System.Drawing.Point(400, 600)
        Me.btnAddCustomBehaviorFromStudentBehavior.Name = "btnAddCustomBehaviorFromStudentBehavior"
        Me.btnAddCustomBehaviorFromStudentBehavior.Size = New System.Drawing.Size(160, 25)
        Me.btnAddCustomBehaviorFromStudentBehavior.TabIndex = 7
        Me.btnAddCustomBehaviorFromStudentBehavior.Text = "Add Custom Behavior"
        Me.btnAddCustomBehaviorFromStudentBehavior.UseVisualStyleBackColor = True
        '
        'btnGoToStudentGoals
        '
        Me.btnGoToStudentGoals.Location = New System.Drawing.Point(890, 600)
        Me.btnGoToStudentGoals.Name = "btnGoToStudentGoals"
        Me.btnGoToStudentGoals.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentGoals.TabIndex = 8
        Me.btnGoToStudentGoals.Text = "Goals >>"
        Me.btnGoToStudentGoals.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(10, 10)
        Label21.Name = "Label21"
        Label21.TabIndex = 0
        Label21.Text = "Student's behaviors"
        '
        'dgvStudentBehaviorOnGoals
        '
        Me.dgvStudentBehaviorOnGoals.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvStudentBehaviorOnGoals.AllowUserToAddRows = False
        Me.dgvStudentBehaviorOnGoals.AllowUserToDeleteRows = False
        Me.dgvStudentBehaviorOnGoals.AutoGenerateColumns = False
        Me.dgvStudentBehaviorOnGoals.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentBehaviorOnGoals.DataSource = Me.StudentBehaviorBindingSource
        Me.dgvStudentBehaviorOnGoals.Location = New System.Drawing.Point(10, 30)
        Me.dgvStudentBehaviorOnGoals.Name = "dgvStudentBehaviorOnGoals"
        Me.dgvStudentBehaviorOnGoals.ReadOnly = True
        Me.dgvStudentBehaviorOnGoals.RowHeadersVisible = False
        Me.dgvStudentBehaviorOnGoals.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentBehaviorOnGoals.Size = New System.Drawing.Size(1000, 150)
        Me.dgvStudentBehaviorOnGoals.TabIndex = 1
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn7.FillWeight = 20
        Me.DataGridViewTextBoxColumn7.HeaderText = "No."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(10, 190)
        Label22.Name = "Label22"
        Label22.TabIndex = 2
        Label22.Text = "Goals of the behavior"
        '
        'stdGoalDataGridView
        '
        Me.stdGoalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.stdGoalDataGridView.AllowUserToAddRows = False
        Me.stdGoalDataGridView.AllowUserToDeleteRows = False
        Me.stdGoalDataGridView.AutoGenerateColumns = False
        Me.stdGoalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.stdGoalDataGridView.DataSource = Me.GoalBindingSource
        Me.stdGoalDataGridView.Location = New System.Drawing.Point(10, 210)
        Me.stdGoalDataGridView.Name = "stdGoalDataGridView"
        Me.stdGoalDataGridView.ReadOnly = True
        Me.stdGoalDataGridView.RowHeadersVisible = False
        Me.stdGoalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.stdGoalDataGridView.Size = New System.Drawing.Size(450, 370)
        Me.stdGoalDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "GoalNumber"
        Me.DataGridViewTextBoxColumn9.FillWeight = 20
        Me.DataGridViewTextBoxColumn9.HeaderText = "No."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Custom"
        Me.DataGridViewTextBoxColumn10.FillWeight = 20
        Me.DataGridViewTextBoxColumn10.HeaderText = "C"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Goal"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'btnAddGoal
        '
        Me.btnAddGoal.Location = New System.Drawing.Point(470, 350)
        Me.btnAddGoal.Name = "btnAddGoal"
        Me.btnAddGoal.Size = New System.Drawing.Size(80, 25)
        Me.btnAddGoal.TabIndex = 4
        Me.btnAddGoal.Text = "Add >>"
        Me.btnAddGoal.UseVisualStyleBackColor = True
        '
        'btnRemoveGoal
        '
        Me.btnRemoveGoal.Location = New System.Drawing.Point(470, 390)
        Me.btnRemoveGoal.Name = "btnRemoveGoal"
        Me.btnRemoveGoal.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveGoal.TabIndex = 5
        Me.btnRemoveGoal.Text = "<< Remove"
        Me.btnRemoveGoal.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(560, 190)
        Label23.Name = "Label23"
        Label23.TabIndex = 6
        Label23.Text = "Student's goals"
        '
        'StudentGoalDataGridView
        '
        Me.StudentGoalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.StudentGoalDataGridView.AllowUserToAddRows = False
        Me.StudentGoalDataGridView.AllowUserToDeleteRows = False
        Me.StudentGoalDataGridView.AutoGenerateColumns = False
        Me.StudentGoalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StudentGoalDataGridView.DataSource = Me.StudentBehaviorStudentGoalBindingSource
        Me.StudentGoalDataGridView.Location = New System.Drawing.Point(560, 210)
        Me.StudentGoalDataGridView.Name = "StudentGoalDataGridView"
        Me.StudentGoalDataGridView.ReadOnly = True
        Me.StudentGoalDataGridView.RowHeadersVisible = False
        Me.StudentGoalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StudentGoalDataGridView.Size = New System.Drawing.Size(450, 370)
        Me.StudentGoalDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "GoalNumber"
        Me.DataGridViewTextBoxColumn12.FillWeight = 20
        Me.DataGridViewTextBoxColumn12.HeaderText = "No."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Goal"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'btnGoToStudentBehaviorsFromGoals
        '
        Me.btnGoToStudentBehaviorsFromGoals.Location = New System.Drawing.Point(10, 600)
        Me.btnGoToStudentBehaviorsFromGoals.Name = "btnGoToStudentBehaviorsFromGoals"
        Me.btnGoToStudentBehaviorsFromGoals.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentBehaviorsFromGoals.TabIndex = 8
        Me.btnGoToStudentBehaviorsFromGoals.Text = "<< Behaviors"
        Me.btnGoToStudentBehaviorsFromGoals.UseVisualStyleBackColor = True
        '
        'btnAddCustomGoalFromStudentGoals
        '
        Me.btnAddCustomGoalFromStudentGoals.Location = New System.Drawing.Point(400, 600)
        Me.btnAddCustomGoalFromStudentGoals.Name = "btnAddCustomGoalFromStudentGoals"
        Me.btnAddCustomGoalFromStudentGoals.Size = New System.Drawing.Size(160, 25)
        Me.btnAddCustomGoalFromStudentGoals.TabIndex = 9
        Me.btnAddCustomGoalFromStudentGoals.Text = "Add Custom Goal"
        Me.btnAddCustomGoalFromStudentGoals.UseVisualStyleBackColor = True
        '
        'btnGoToStudentObjectives
        '
        Me.btnGoToStudentObjectives.Location = New System.Drawing.Point(890, 600)
        Me.btnGoToStudentObjectives.Name = "btnGoToStudentObjectives"
        Me.btnGoToStudentObjectives.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentObjectives.TabIndex = 10
        Me.btnGoToStudentObjectives.Text = "Objectives >>"
        Me.btnGoToStudentObjectives.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(10, 10)
        Label24.Name = "Label24"
        Label24.TabIndex = 0
        Label24.Text = "Student's behaviors"
        '
        'dgvStudentBehaviorOnObjectives
        '
        Me.dgvStudentBehaviorOnObjectives.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.dgvStudentBehaviorOnObjectives.AllowUserToAddRows = False
        Me.dgvStudentBehaviorOnObjectives.AllowUserToDeleteRows = False
        Me.dgvStudentBehaviorOnObjectives.AutoGenerateColumns = False
        Me.dgvStudentBehaviorOnObjectives.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentBehaviorOnObjectives.DataSource = Me.StudentBehaviorBindingSource
        Me.dgvStudentBehaviorOnObjectives.Location = New System.Drawing.Point(10, 30)
        Me.dgvStudentBehaviorOnObjectives.Name = "dgvStudentBehaviorOnObjectives"
        Me.dgvStudentBehaviorOnObjectives.ReadOnly = True
        Me.dgvStudentBehaviorOnObjectives.RowHeadersVisible = False
        Me.dgvStudentBehaviorOnObjectives.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentBehaviorOnObjectives.Size = New System.Drawing.Size(1000, 150)
        Me.dgvStudentBehaviorOnObjectives.TabIndex = 1
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn14.FillWeight = 20
        Me.DataGridViewTextBoxColumn14.HeaderText = "No."
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(10, 190)
        Label25.Name = "Label25"
        Label25.TabIndex = 2
        Label25.Text = "Objectives of the behavior"
        '
        'stdObjectiveDataGridView
        '
        Me.stdObjectiveDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.stdObjectiveDataGridView.AllowUserToAddRows = False
        Me.stdObjectiveDataGridView.AllowUserToDeleteRows = False
        Me.stdObjectiveDataGridView.AutoGenerateColumns = False
        Me.stdObjectiveDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.stdObjectiveDataGridView.DataSource = Me.ObjectiveBindingSource
        Me.stdObjectiveDataGridView.Location = New System.Drawing.Point(10, 210)
        Me.stdObjectiveDataGridView.Name = "stdObjectiveDataGridView"
        Me.stdObjectiveDataGridView.ReadOnly = True
        Me.stdObjectiveDataGridView.RowHeadersVisible = False
        Me.stdObjectiveDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.stdObjectiveDataGridView.Size = New System.Drawing.Size(450, 370)
        Me.stdObjectiveDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ObjectiveNumber"
        Me.DataGridViewTextBoxColumn16.FillWeight = 20
        Me.DataGridViewTextBoxColumn16.HeaderText = "No."
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Custom"
        Me.DataGridViewTextBoxColumn17.FillWeight = 20
        Me.DataGridViewTextBoxColumn17.HeaderText = "C"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Objective"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'btnAddObjectives
        '
        Me.btnAddObjectives.Location = New System.Drawing.Point(470, 350)
        Me.btnAddObjectives.Name = "btnAddObjectives"
        Me.btnAddObjectives.Size = New System.Drawing.Size(80, 25)
        Me.btnAddObjectives.TabIndex = 4
        Me.btnAddObjectives.Text = "Add >>"
        Me.btnAddObjectives.UseVisualStyleBackColor = True
        '
        'btnRemoveObjectives
        '
        Me.btnRemoveObjectives.Location = New System.Drawing.Point(470, 390)
        Me.btnRemoveObjectives.Name = "btnRemoveObjectives"
        Me.btnRemoveObjectives.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveObjectives.TabIndex = 5
        Me.btnRemoveObjectives.Text = "<< Remove"
        Me.btnRemoveObjectives.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(560, 190)
        Label26.Name = "Label26"
        Label26.TabIndex = 6
        Label26.Text = "Student's objectives"
        '
        'StudentObjectiveDataGridView
        '
        Me.StudentObjectiveDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.StudentObjectiveDataGridView.AllowUserToAddRows = False
        Me.StudentObjectiveDataGridView.AllowUserToDeleteRows = False
        Me.StudentObjectiveDataGridView.AutoGenerateColumns = False
        Me.StudentObjectiveDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StudentObjectiveDataGridView.DataSource = Me.StudentBehaviorStudentObjectiveBindingSource
        Me.StudentObjectiveDataGridView.Location = New System.Drawing.Point(560, 210)
        Me.StudentObjectiveDataGridView.Name = "StudentObjectiveDataGridView"
        Me.StudentObjectiveDataGridView.ReadOnly = True
        Me.StudentObjectiveDataGridView.RowHeadersVisible = False
        Me.StudentObjectiveDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StudentObjectiveDataGridView.Size = New System.Drawing.Size(450, 370)
        Me.StudentObjectiveDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ObjectiveNumber"
        Me.DataGridViewTextBoxColumn19.FillWeight = 20
        Me.DataGridViewTextBoxColumn19.HeaderText = "No."
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Objective"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'btnGoToStudentBehaviorsFromObjectives
        '
        Me.btnGoToStudentBehaviorsFromObjectives.Location = New System.Drawing.Point(10, 600)
        Me.btnGoToStudentBehaviorsFromObjectives.Name = "btnGoToStudentBehaviorsFromObjectives"
        Me.btnGoToStudentBehaviorsFromObjectives.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentBehaviorsFromObjectives.TabIndex = 8
        Me.btnGoToStudentBehaviorsFromObjectives.Text = "<< Behaviors"
        Me.btnGoToStudentBehaviorsFromObjectives.UseVisualStyleBackColor = True
        '
        'btnAddCustomObjectivesFromStudentObjectives
        '
        Me.btnAddCustomObjectivesFromStudentObjectives.Location = New System.Drawing.Point(400, 600)
        Me.btnAddCustomObjectivesFromStudentObjectives.Name = "btnAddCustomObjectivesFromStudentObjectives"
        Me.btnAddCustomObjectivesFromStudentObjectives.Size = New System.Drawing.Size(160, 25)
        Me.btnAddCustomObjectivesFromStudentObjectives.TabIndex = 9
        Me.btnAddCustomObjectivesFromStudentObjectives.Text = "Add Custom Objective"
        Me.btnAddCustomObjectivesFromStudentObjectives.UseVisualStyleBackColor = True
        '
        'btnGoToStudentInterventions
        '
        Me.btnGoToStudentInterventions.Location = New System.Drawing.Point(890, 600)
        Me.btnGoToStudentInterventions.Name = "btnGoToStudentInterventions"
        Me.btnGoToStudentInterventions.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToStudentInterventions.TabIndex = 10
        Me.btnGoToStudentInterventions.Text = "Interventions >>"
        Me.btnGoToStudentInterventions.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(10, 10)
        Label27.Name = "Label27"
        Label27.TabIndex = 0
        Label27.Text = "Student's behaviors"
        '
        'dgvStudentBehaviorOnInterventions
        '
        Me.dgvStudentBehaviorOnInterventions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.dgvStudentBehaviorOnInterventions.AllowUserToAddRows = False
        Me.dgvStudentBehaviorOnInterventions.AllowUserToDeleteRows = False
        Me.dgvStudentBehaviorOnInterventions.AutoGenerateColumns = False
        Me.dgvStudentBehaviorOnInterventions.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentBehaviorOnInterventions.DataSource = Me.StudentBehaviorBindingSource
        Me.dgvStudentBehaviorOnInterventions.Location = New System.Drawing.Point(10, 30)
        Me.dgvStudentBehaviorOnInterventions.Name = "dgvStudentBehaviorOnInterventions"
        Me.dgvStudentBehaviorOnInterventions.ReadOnly = True
        Me.dgvStudentBehaviorOnInterventions.RowHeadersVisible = False
        Me.dgvStudentBehaviorOnInterventions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentBehaviorOnInterventions.Size = New System.Drawing.Size(1000, 150)
        Me.dgvStudentBehaviorOnInterventions.TabIndex = 1
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn21.FillWeight = 20
        Me.DataGridViewTextBoxColumn21.HeaderText = "No."
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(10, 190)
        Label28.Name = "Label28"
        Label28.TabIndex = 2
        Label28.Text = "Interventions of the behavior"
        '
        'stdInterventionDataGridView
        '
        Me.stdInterventionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.stdInterventionDataGridView.AllowUserToAddRows = False
        Me.stdInterventionDataGridView.AllowUserToDeleteRows = False
        Me.stdInterventionDataGridView.AutoGenerateColumns = False
        Me.stdInterventionDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.stdInterventionDataGridView.DataSource = Me.InterventionBindingSource
        Me.stdInterventionDataGridView.Location = New System.Drawing.Point(10, 210)
        Me.stdInterventionDataGridView.Name = "stdInterventionDataGridView"
        Me.stdInterventionDataGridView.ReadOnly = True
        Me.stdInterventionDataGridView.RowHeadersVisible = False
        Me.stdInterventionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.stdInterventionDataGridView.Size = New System.Drawing.Size(450, 370)
        Me.stdInterventionDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "InterventionNumber"
        Me.DataGridViewTextBoxColumn23.FillWeight = 20
        Me.DataGridViewTextBoxColumn23.HeaderText = "No."
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Custom"
        Me.DataGridViewTextBoxColumn24.FillWeight = 20
        Me.DataGridViewTextBoxColumn24.HeaderText = "C"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Intervention"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'btnAddIntervention
        '
        Me.btnAddIntervention.Location = New System.Drawing.Point(470, 350)
        Me.btnAddIntervention.Name = "btnAddIntervention"
        Me.btnAddIntervention.Size = New System.Drawing.Size(80, 25)
        Me.btnAddIntervention.TabIndex = 4
        Me.btnAddIntervention.Text = "Add >>"
        Me.btnAddIntervention.UseVisualStyleBackColor = True
        '
        'btnRemoveIntervention
        '
        Me.btnRemoveIntervention.Location = New System.Drawing.Point(470, 390)
        Me.btnRemoveIntervention.Name = "btnRemoveIntervention"
        Me.btnRemoveIntervention.Size = New System.Drawing.Size(80, 25)
        Me.btnRemoveIntervention.TabIndex = 5
        Me.btnRemoveIntervention.Text = "<< Remove"
        Me.btnRemoveIntervention.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(560, 190)
        Label29.Name = "Label29"
        Label29.TabIndex = 6
        Label29.Text = "Student's interventions"
        '
        'StudentInterventionDataGridView1
        '
        Me.StudentInterventionDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn29, Me.InterventionDateDataGridViewTextBoxColumn})
        Me.StudentInterventionDataGridView1.AllowUserToAddRows = False
        Me.StudentInterventionDataGridView1.AllowUserToDeleteRows = False
        Me.StudentInterventionDataGridView1.AutoGenerateColumns = False
        Me.StudentInterventionDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StudentInterventionDataGridView1.DataSource = Me.StudentBehaviorStudentInterventionBindingSource
        Me.StudentInterventionDataGridView1.Location = New System.Drawing.Point(560, 210)
        Me.StudentInterventionDataGridView1.Name = "StudentInterventionDataGridView1"
        Me.StudentInterventionDataGridView1.ReadOnly = True
        Me.StudentInterventionDataGridView1.RowHeadersVisible = False
        Me.StudentInterventionDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StudentInterventionDataGridView1.Size = New System.Drawing.Size(450, 370)
        Me.StudentInterventionDataGridView1.TabIndex = 7
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "InterventionNumber"
        Me.DataGridViewTextBoxColumn26.FillWeight = 20
        Me.DataGridViewTextBoxColumn26.HeaderText = "No."
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Intervention"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'InterventionDateDataGridViewTextBoxColumn
        '
        Me.InterventionDateDataGridViewTextBoxColumn.DataPropertyName = "InterventionDate"
        Me.InterventionDateDataGridViewTextBoxColumn.FillWeight = 20
        Me.InterventionDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.InterventionDateDataGridViewTextBoxColumn.Name = "InterventionDateDataGridViewTextBoxColumn"
        Me.InterventionDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'btnReturnToStudentBehaviorFromInterventions
        '
        Me.btnReturnToStudentBehaviorFromInterventions.Location = New System.Drawing.Point(10, 600)
        Me.btnReturnToStudentBehaviorFromInterventions.Name = "btnReturnToStudentBehaviorFromInterventions"
        Me.btnReturnToStudentBehaviorFromInterventions.Size = New System.Drawing.Size(120, 25)
        Me.btnReturnToStudentBehaviorFromInterventions.TabIndex = 8
        Me.btnReturnToStudentBehaviorFromInterventions.Text = "<< Behaviors"
        Me.btnReturnToStudentBehaviorFromInterventions.UseVisualStyleBackColor = True
        '
        'btnAddCustomInterventionsFromStudentInterventions
        '
        Me.btnAddCustomInterventionsFromStudentInterventions.Location = New System.Drawing.Point(400, 600)
        Me.btnAddCustomInterventionsFromStudentInterventions.Name = "btnAddCustomInterventionsFromStudentInterventions"
        Me.btnAddCustomInterventionsFromStudentInterventions.Size = New System.Drawing.Size(160, 25)
        Me.btnAddCustomInterventionsFromStudentInterventions.TabIndex = 9
        Me.btnAddCustomInterventionsFromStudentInterventions.Text = "Add Custom Intervention"
        Me.btnAddCustomInterventionsFromStudentInterventions.UseVisualStyleBackColor = True
        '
        'btnGoToReports
        '
        Me.btnGoToReports.Location = New System.Drawing.Point(890, 600)
        Me.btnGoToReports.Name = "btnGoToReports"
        Me.btnGoToReports.Size = New System.Drawing.Size(120, 25)
        Me.btnGoToReports.TabIndex = 10
        Me.btnGoToReports.Text = "Reports >>"
        Me.btnGoToReports.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(600, 605)
        Label30.Name = "Label30"
        Label30.TabIndex = 11
        Label30.Text = "Intervention date"
        '
        'dtInterventionDate
        '
        Me.dtInterventionDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StudentBehaviorStudentInterventionBindingSource, "InterventionDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today) With {.FormattingEnabled = True})
        Me.dtInterventionDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtInterventionDate.Location = New System.Drawing.Point(700, 602)
        Me.dtInterventionDate.Name = "dtInterventionDate"
        Me.dtInterventionDate.Size = New System.Drawing.Size(150, 20)
        Me.dtInterventionDate.TabIndex = 12
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(10, 13)
        Label31.Name = "Label31"
        Label31.TabIndex = 0
        Label31.Text = "Report"
        '
        'cmbReport
        '
        Me.cmbReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport.FormattingEnabled = True
        Me.cmbReport.Items.AddRange(New Object() {"", "Intervention Program", "Student History", "Behavior Assessment"})
        Me.cmbReport.Location = New System.Drawing.Point(70, 10)
        Me.cmbReport.Name = "cmbReport"
        Me.cmbReport.Size = New System.Drawing.Size(250, 21)
        Me.cmbReport.TabIndex = 1
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(350, 13)
        Label32.Name = "Label32"
        Label32.TabIndex = 2
        Label32.Text = "Student"
        '
        'txtRptStudentFirstName
        '
        Me.txtRptStudentFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StudentFirstName", True) With {.FormattingEnabled = True})
        Me.txtRptStudentFirstName.Location = New System.Drawing.Point(410, 10)
        Me.txtRptStudentFirstName.Name = "txtRptStudentFirstName"
        Me.txtRptStudentFirstName.ReadOnly = True
        Me.txtRptStudentFirstName.Size = New System.Drawing.Size(200, 20)
        Me.txtRptStudentFirstName.TabIndex = 3
        '
        'pnlStudentHistory
        '
        Me.pnlStudentHistory.Controls.Add(Me.dgvStudentBehaviorOnStudentHistory)
        Me.pnlStudentHistory.Controls.Add(Me.gbParentConcern)
        Me.pnlStudentHistory.Controls.Add(Me.gbRepeatGrade)
        Me.pnlStudentHistory.Controls.Add(Label33)
        Me.pnlStudentHistory.Controls.Add(Me.WhenRepeatedTextBox)
        Me.pnlStudentHistory.Controls.Add(Label34)
        Me.pnlStudentHistory.Controls.Add(Me.txtVisionScreening)
        Me.pnlStudentHistory.Controls.Add(Label35)
        Me.pnlStudentHistory.Controls.Add(Me.txtHearingScreening)
        Me.pnlStudentHistory.Controls.Add(Label36)
        Me.pnlStudentHistory.Controls.Add(Me.dgvStudentInterventionOnStudentHistory)
        Me.pnlStudentHistory.Controls.Add(Label37)
        Me.pnlStudentHistory.Controls.Add(Me.txtInterventionDecision)
        Me.pnlStudentHistory.Controls.Add(Me.gbInterventionSuccess)
        Me.pnlStudentHistory.Controls.Add(Me.btnViewInterventionStrategiesRpt)
        Me.pnlStudentHistory.Location = New System.Drawing.Point(10, 40)
        Me.pnlStudentHistory.Name = "pnlStudentHistory"
        Me.pnlStudentHistory.Size = New System.Drawing.Size(1000, 620)
        Me.pnlStudentHistory.TabIndex = 4
        Me.pnlStudentHistory.Visible = False
        '
        'dgvStudentBehaviorOnStudentHistory
        '
        Me.dgvStudentBehaviorOnStudentHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.dgvStudentBehaviorOnStudentHistory.AllowUserToAddRows = False
        Me.dgvStudentBehaviorOnStudentHistory.AllowUserToDeleteRows = False
        Me.dgvStudentBehaviorOnStudentHistory.AutoGenerateColumns = False
        Me.dgvStudentBehaviorOnStudentHistory.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentBehaviorOnStudentHistory.DataSource = Me.StudentBehaviorBindingSource
        Me.dgvStudentBehaviorOnStudentHistory.Location = New System.Drawing.Point(0, 0)
        Me.dgvStudentBehaviorOnStudentHistory.Name = "dgvStudentBehaviorOnStudentHistory"
        Me.dgvStudentBehaviorOnStudentHistory.ReadOnly = True
        Me.dgvStudentBehaviorOnStudentHistory.RowHeadersVisible = False
        Me.dgvStudentBehaviorOnStudentHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentBehaviorOnStudentHistory.Size = New System.Drawing.Size(480, 150)
        Me.dgvStudentBehaviorOnStudentHistory.TabIndex = 0
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn30.FillWeight = 20
        Me.DataGridViewTextBoxColumn30.HeaderText = "No."
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'gbParentConcern
        '
        Me.gbParentConcern.Controls.Add(Me.rbHistoryConcernYes)
        Me.gbParentConcern.Controls.Add(Me.rbHistoryConcernNo)
        Me.gbParentConcern.Location = New System.Drawing.Point(500, 0)
        Me.gbParentConcern.Name = "gbParentConcern"
        Me.gbParentConcern.Size = New System.Drawing.Size(230, 50)
        Me.gbParentConcern.TabIndex = 1
        Me.gbParentConcern.Text = "Parent concern"
        '
        'rbHistoryConcernYes
        '
        Me.rbHistoryConcernYes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StudentBindingSource, "HistoryConcern", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.rbHistoryConcernYes.Location = New System.Drawing.Point(15, 20)
        Me.rbHistoryConcernYes.Name = "rbHistoryConcernYes"
        Me.rbHistoryConcernYes.Size = New System.Drawing.Size(60, 20)
        Me.rbHistoryConcernYes.TabIndex = 0
        Me.rbHistoryConcernYes.Text = "Yes"
        Me.rbHistoryConcernYes.UseVisualStyleBackColor = True
        '
        'rbHistoryConcernNo
        '
        Me.rbHistoryConcernNo.Location = New System.Drawing.Point(100, 20)
        Me.rbHistoryConcernNo.Name = "rbHistoryConcernNo"
        Me.rbHistoryConcernNo.Size = New System.Drawing.Size(60, 20)
        Me.rbHistoryConcernNo.TabIndex = 1
        Me.rbHistoryConcernNo.Text = "No"
        Me.rbHistoryConcernNo.UseVisualStyleBackColor = True
        '
        'gbRepeatGrade
        '
        Me.gbRepeatGrade.Controls.Add(Me.rbRepeatGradeYes)
        Me.gbRepeatGrade.Controls.Add(Me.rbRepeatGradeNo)
        Me.gbRepeatGrade.Location = New System.Drawing.Point(500, 60)
        Me.gbRepeatGrade.Name = "gbRepeatGrade"
        Me.gbRepeatGrade.Size = New System.Drawing.Size(230, 50)
        Me.gbRepeatGrade.TabIndex = 2
        Me.gbRepeatGrade.Text = "Repeated a grade"
        '
        'rbRepeatGradeYes
        '
        Me.rbRepeatGradeYes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StudentBindingSource, "RepeatedGrade", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.rbRepeatGradeYes.Location = New System.Drawing.Point(15, 20)
        Me.rbRepeatGradeYes.Name = "rbRepeatGradeYes"
        Me.rbRepeatGradeYes.Size = New System.Drawing.Size(60, 20)
        Me.rbRepeatGradeYes.TabIndex = 0
        Me.rbRepeatGradeYes.Text = "Yes"
        Me.rbRepeatGradeYes.UseVisualStyleBackColor = True
        '
        'rbRepeatGradeNo
        '
        Me.rbRepeatGradeNo.Location = New System.Drawing.Point(100, 20)
        Me.rbRepeatGradeNo.Name = "rbRepeatGradeNo"
        Me.rbRepeatGradeNo.Size = New System.Drawing.Size(60, 20)
        Me.rbRepeatGradeNo.TabIndex = 1
        Me.rbRepeatGradeNo.Text = "No"
        Me.rbRepeatGradeNo.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(750, 80)
        Label33.Name = "Label33"
        Label33.TabIndex = 3
        Label33.Text = "When repeated"
        '
        'WhenRepeatedTextBox
        '
        Me.WhenRepeatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "WhenRepeated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.WhenRepeatedTextBox.Location = New System.Drawing.Point(850, 77)
        Me.WhenRepeatedTextBox.Name = "WhenRepeatedTextBox"
        Me.WhenRepeatedTextBox.Size = New System.Drawing.Size(140, 20)
        Me.WhenRepeatedTextBox.TabIndex = 4
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(500, 123)
        Label34.Name = "Label34"
        Label34.TabIndex = 5
        Label34.Text = "Vision screening"
        '
        'txtVisionScreening
        '
        Me.txtVisionScreening.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "VisionScreening", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtVisionScreening.Location = New System.Drawing.Point(610, 120)
        Me.txtVisionScreening.Name = "txtVisionScreening"
        Me.txtVisionScreening.Size = New System.Drawing.Size(380, 20)
        Me.txtVisionScreening.TabIndex = 6
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(500, 153)
        Label35.Name = "Label35"
        Label35.TabIndex = 7
        Label35.Text = "Hearing screening"
        '
        'txtHearingScreening
        '
        Me.txtHearingScreening.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "HearingScreening", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtHearingScreening.Location = New System.Drawing.Point(610, 150)
        Me.txtHearingScreening.Name = "txtHearingScreening"
        Me.txtHearingScreening.Size = New System.Drawing.Size(380, 20)
        Me.txtHearingScreening.TabIndex = 8
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(0, 185)
        Label36.Name = "Label36"
        Label36.TabIndex = 9
        Label36.Text = "Interventions of the behavior"
        '
        'dgvStudentInterventionOnStudentHistory
        '
        Me.dgvStudentInterventionOnStudentHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.InterventionDecisionDataGridViewTextBoxColumn})
        Me.dgvStudentInterventionOnStudentHistory.AllowUserToAddRows = False
        Me.dgvStudentInterventionOnStudentHistory.AllowUserToDeleteRows = False
        Me.dgvStudentInterventionOnStudentHistory.AutoGenerateColumns = False
        Me.dgvStudentInterventionOnStudentHistory.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentInterventionOnStudentHistory.DataSource = Me.StudentBehaviorStudentInterventionBindingSource
        Me.dgvStudentInterventionOnStudentHistory.Location = New System.Drawing.Point(0, 205)
        Me.dgvStudentInterventionOnStudentHistory.Name = "dgvStudentInterventionOnStudentHistory"
        Me.dgvStudentInterventionOnStudentHistory.ReadOnly = True
        Me.dgvStudentInterventionOnStudentHistory.RowHeadersVisible = False
        Me.dgvStudentInterventionOnStudentHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentInterventionOnStudentHistory.Size = New System.Drawing.Size(480, 300)
        Me.dgvStudentInterventionOnStudentHistory.TabIndex = 10
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "InterventionNumber"
        Me.DataGridViewTextBoxColumn32.FillWeight = 20
        Me.DataGridViewTextBoxColumn32.HeaderText = "No."
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Intervention"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'InterventionDecisionDataGridViewTextBoxColumn
        '
        Me.InterventionDecisionDataGridViewTextBoxColumn.DataPropertyName = "InterventionDate"
        Me.InterventionDecisionDataGridViewTextBoxColumn.FillWeight = 20
        Me.InterventionDecisionDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.InterventionDecisionDataGridViewTextBoxColumn.Name = "InterventionDecisionDataGridViewTextBoxColumn"
        Me.InterventionDecisionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(500, 205)
        Label37.Name = "Label37"
        Label37.TabIndex = 11
        Label37.Text = "Decision"
        '
        'txtInterventionDecision
        '
        Me.txtInterventionDecision.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorStudentInterventionBindingSource, "InterventionDecision", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtInterventionDecision.Location = New System.Drawing.Point(500, 225)
        Me.txtInterventionDecision.Multiline = True
        Me.txtInterventionDecision.Name = "txtInterventionDecision"
        Me.txtInterventionDecision.Size = New System.Drawing.Size(490, 120)
        Me.txtInterventionDecision.TabIndex = 12
        '
        'gbInterventionSuccess
        '
        Me.gbInterventionSuccess.Controls.Add(Me.rbInterventionOutcomeYes)
        Me.gbInterventionSuccess.Controls.Add(Me.rbInterventionOutcomeNo)
        Me.gbInterventionSuccess.Location = New System.Drawing.Point(500, 355)
        Me.gbInterventionSuccess.Name = "gbInterventionSuccess"
        Me.gbInterventionSuccess.Size = New System.Drawing.Size(230, 50)
        Me.gbInterventionSuccess.TabIndex = 13
        Me.gbInterventionSuccess.Text = "Intervention successful"
        '
        'rbInterventionOutcomeYes
        '
        Me.rbInterventionOutcomeYes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StudentBehaviorStudentInterventionBindingSource, "InterventionOutcome", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.rbInterventionOutcomeYes.Location = New System.Drawing.Point(15, 20)
        Me.rbInterventionOutcomeYes.Name = "rbInterventionOutcomeYes"
        Me.rbInterventionOutcomeYes.Size = New System.Drawing.Size(60, 20)
        Me.rbInterventionOutcomeYes.TabIndex = 0
        Me.rbInterventionOutcomeYes.Text = "Yes"
        Me.rbInterventionOutcomeYes.UseVisualStyleBackColor = True
        '
        'rbInterventionOutcomeNo
        '
        Me.rbInterventionOutcomeNo.Location = New System.Drawing.Point(100, 20)
        Me.rbInterventionOutcomeNo.Name = "rbInterventionOutcomeNo"
        Me.rbInterventionOutcomeNo.Size = New System.Drawing.Size(60, 20)
        Me.rbInterventionOutcomeNo.TabIndex = 1
        Me.rbInterventionOutcomeNo.Text = "No"
        Me.rbInterventionOutcomeNo.UseVisualStyleBackColor = True
        '
        'btnViewInterventionStrategiesRpt
        '
        Me.btnViewInterventionStrategiesRpt.Location = New System.Drawing.Point(500, 420)
        Me.btnViewInterventionStrategiesRpt.Name = "btnViewInterventionStrategiesRpt"
        Me.btnViewInterventionStrategiesRpt.Size = New System.Drawing.Size(220, 25)
        Me.btnViewInterventionStrategiesRpt.TabIndex = 14
        Me.btnViewInterventionStrategiesRpt.Text = "View Intervention Strategies"
        Me.btnViewInterventionStrategiesRpt.UseVisualStyleBackColor = True
        '
        'pnlBehaviorAssessment
        '
        Me.pnlBehaviorAssessment.Controls.Add(Me.dgvStudentBehaviorOnAssessment)
        Me.pnlBehaviorAssessment.Controls.Add(Label38)
        Me.pnlBehaviorAssessment.Controls.Add(Me.StudentIDTextBox)
        Me.pnlBehaviorAssessment.Controls.Add(Label39)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtAssessor)
        Me.pnlBehaviorAssessment.Controls.Add(Label40)
        Me.pnlBehaviorAssessment.Controls.Add(Me.InformationSourceComboBox)
        Me.pnlBehaviorAssessment.Controls.Add(Label41)
        Me.pnlBehaviorAssessment.Controls.Add(Me.TimeOfDayComboBox)
        Me.pnlBehaviorAssessment.Controls.Add(Label42)
        Me.pnlBehaviorAssessment.Controls.Add(Me.DurationComboBox)
        Me.pnlBehaviorAssessment.Controls.Add(Label43)
        Me.pnlBehaviorAssessment.Controls.Add(Me.IntensityComboBox)
        Me.pnlBehaviorAssessment.Controls.Add(Label44)
        Me.pnlBehaviorAssessment.Controls.Add(Me.FrequencyComboBox)
        Me.pnlBehaviorAssessment.Controls.Add(Me.tabFBAproperties)
        Me.pnlBehaviorAssessment.Controls.Add(Label45)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtSetting)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtSettingText)
        Me.pnlBehaviorAssessment.Controls.Add(Label46)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtAntecedent)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtAntecedentText)
        Me.pnlBehaviorAssessment.Controls.Add(Label47)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtFunction)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtFunctionText)
        Me.pnlBehaviorAssessment.Controls.Add(Label48)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtOutcome)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtOutcomeText)
        Me.pnlBehaviorAssessment.Controls.Add(Label49)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtEducationalImpact)
        Me.pnlBehaviorAssessment.Controls.Add(Label50)
        Me.pnlBehaviorAssessment.Controls.Add(Me.txtEvaluationResults)
        Me.pnlBehaviorAssessment.Controls.Add(Me.btnViewFunctionalBehaviorRpt)
        Me.pnlBehaviorAssessment.Location = New System.Drawing.Point(10, 40)
        Me.pnlBehaviorAssessment.Name = "pnlBehaviorAssessment"
        Me.pnlBehaviorAssessment.Size = New System.Drawing.Size(1000, 620)
        Me.pnlBehaviorAssessment.TabIndex = 5
        Me.pnlBehaviorAssessment.Visible = False
        '
        'dgvStudentBehaviorOnAssessment
        '
        Me.dgvStudentBehaviorOnAssessment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.dgvStudentBehaviorOnAssessment.AllowUserToAddRows = False
        Me.dgvStudentBehaviorOnAssessment.AllowUserToDeleteRows = False
        Me.dgvStudentBehaviorOnAssessment.AutoGenerateColumns = False
        Me.dgvStudentBehaviorOnAssessment.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStudentBehaviorOnAssessment.DataSource = Me.StudentBehaviorBindingSource
        Me.dgvStudentBehaviorOnAssessment.Location = New System.Drawing.Point(0, 0)
        Me.dgvStudentBehaviorOnAssessment.Name = "dgvStudentBehaviorOnAssessment"
        Me.dgvStudentBehaviorOnAssessment.ReadOnly = True
        Me.dgvStudentBehaviorOnAssessment.RowHeadersVisible = False
        Me.dgvStudentBehaviorOnAssessment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStudentBehaviorOnAssessment.Size = New System.Drawing.Size(480, 150)
        Me.dgvStudentBehaviorOnAssessment.TabIndex = 0
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "BehaviorNumber"
        Me.DataGridViewTextBoxColumn34.FillWeight = 20
        Me.DataGridViewTextBoxColumn34.HeaderText = "No."
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Behavior"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(500, 3)
        Label38.Name = "Label38"
        Label38.TabIndex = 1
        Label38.Text = "Student ID"
        '
        'StudentIDTextBox
        '
        Me.StudentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "StudentID", True) With {.FormattingEnabled = True})
        Me.StudentIDTextBox.Location = New System.Drawing.Point(620, 0)
        Me.StudentIDTextBox.Name = "StudentIDTextBox"
        Me.StudentIDTextBox.ReadOnly = True
        Me.StudentIDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.StudentIDTextBox.TabIndex = 2
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(500, 33)
        Label39.Name = "Label39"
        Label39.TabIndex = 3
        Label39.Text = "Assessor"
        '
        'txtAssessor
        '
        Me.txtAssessor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Assessor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtAssessor.Location = New System.Drawing.Point(620, 30)
        Me.txtAssessor.Name = "txtAssessor"
        Me.txtAssessor.Size = New System.Drawing.Size(200, 20)
        Me.txtAssessor.TabIndex = 4
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(500, 63)
        Label40.Name = "Label40"
        Label40.TabIndex = 5
        Label40.Text = "Information source"
        '
        'InformationSourceComboBox
        '
        Me.InformationSourceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "InformationSource", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.InformationSourceComboBox.FormattingEnabled = True
        Me.InformationSourceComboBox.Items.AddRange(New Object() {"Teacher", "Parent", "Observation", "Interview", "Records"})
        Me.InformationSourceComboBox.Location = New System.Drawing.Point(620, 60)
        Me.InformationSourceComboBox.Name = "InformationSourceComboBox"
        Me.InformationSourceComboBox.Size = New System.Drawing.Size(200, 21)
        Me.InformationSourceComboBox.TabIndex = 6
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(500, 96)
        Label41.Name = "Label41"
        Label41.TabIndex = 7
        Label41.Text = "Time of day"
        '
        'TimeOfDayComboBox
        '
        Me.TimeOfDayComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "TimeOfDay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.TimeOfDayComboBox.FormattingEnabled = True
        Me.TimeOfDayComboBox.Items.AddRange(New Object() {"Morning", "Midday", "Afternoon", "All day"})
        Me.TimeOfDayComboBox.Location = New System.Drawing.Point(620, 93)
        Me.TimeOfDayComboBox.Name = "TimeOfDayComboBox"
        Me.TimeOfDayComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TimeOfDayComboBox.TabIndex = 8
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(500, 126)
        Label42.Name = "Label42"
        Label42.TabIndex = 9
        Label42.Text = "Duration"
        '
        'DurationComboBox
        '
        Me.DurationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Duration", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.DurationComboBox.FormattingEnabled = True
        Me.DurationComboBox.Items.AddRange(New Object() {"Seconds", "Minutes", "Over an hour"})
        Me.DurationComboBox.Location = New System.Drawing.Point(620, 123)
        Me.DurationComboBox.Name = "DurationComboBox"
        Me.DurationComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DurationComboBox.TabIndex = 10
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(500, 156)
        Label43.Name = "Label43"
        Label43.TabIndex = 11
        Label43.Text = "Intensity"
        '
        'IntensityComboBox
        '
        Me.IntensityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Intensity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.IntensityComboBox.FormattingEnabled = True
        Me.IntensityComboBox.Items.AddRange(New Object() {"Mild", "Moderate", "Severe"})
        Me.IntensityComboBox.Location = New System.Drawing.Point(620, 153)
        Me.IntensityComboBox.Name = "IntensityComboBox"
        Me.IntensityComboBox.Size = New System.Drawing.Size(200, 21)
        Me.IntensityComboBox.TabIndex = 12
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(500, 186)
        Label44.Name = "Label44"
        Label44.TabIndex = 13
        Label44.Text = "Frequency"
        '
        'FrequencyComboBox
        '
        Me.FrequencyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Frequency", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.FrequencyComboBox.FormattingEnabled = True
        Me.FrequencyComboBox.Items.AddRange(New Object() {"Daily", "Weekly", "Monthly"})
        Me.FrequencyComboBox.Location = New System.Drawing.Point(620, 183)
        Me.FrequencyComboBox.Name = "FrequencyComboBox"
        Me.FrequencyComboBox.Size = New System.Drawing.Size(200, 21)
        Me.FrequencyComboBox.TabIndex = 14
        '
        'tabFBAproperties
        '
        Me.tabFBAproperties.Controls.Add(Me.tabSetting)
        Me.tabFBAproperties.Controls.Add(Me.tabAntecedent)
        Me.tabFBAproperties.Controls.Add(Me.tabFunction)
        Me.tabFBAproperties.Controls.Add(Me.tabOutcome)
        Me.tabFBAproperties.Location = New System.Drawing.Point(0, 165)
        Me.tabFBAproperties.Name = "tabFBAproperties"
        Me.tabFBAproperties.SelectedIndex = 0
        Me.tabFBAproperties.Size = New System.Drawing.Size(480, 200)
        Me.tabFBAproperties.TabIndex = 15
        '
        'tabSetting
        '
        Me.tabSetting.Controls.Add(Me.lstSetting)
        Me.tabSetting.Location = New System.Drawing.Point(4, 22)
        Me.tabSetting.Name = "tabSetting"
        Me.tabSetting.Size = New System.Drawing.Size(472, 174)
        Me.tabSetting.TabIndex = 0
        Me.tabSetting.Text = "Setting"
        Me.tabSetting.UseVisualStyleBackColor = True
        '
        'lstSetting
        '
        Me.lstSetting.Items.AddRange(New System.Windows.Forms.ListViewItem() {New System.Windows.Forms.ListViewItem("Classroom") With {.Tag = 1}, New System.Windows.Forms.ListViewItem("Hallway") With {.Tag = 2}, New System.Windows.Forms.ListViewItem("Cafeteria") With {.Tag = 4}, New System.Windows.Forms.ListViewItem("Playground") With {.Tag = 8}, New System.Windows.Forms.ListViewItem("Bus") With {.Tag = 16}})
        Me.lstSetting.CheckBoxes = True
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSetting.Location = New System.Drawing.Point(0, 0)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(472, 174)
        Me.lstSetting.TabIndex = 0
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        Me.lstSetting.View = System.Windows.Forms.View.List
        '
        'tabAntecedent
        '
        Me.tabAntecedent.Controls.Add(Me.lstAntecedent)
        Me.tabAntecedent.Location = New System.Drawing.Point(4, 22)
        Me.tabAntecedent.Name = "tabAntecedent"
        Me.tabAntecedent.Size = New System.Drawing.Size(472, 174)
        Me.tabAntecedent.TabIndex = 1
        Me.tabAntecedent.Text = "Antecedent"
        Me.tabAntecedent.UseVisualStyleBackColor = True
        '
        'lstAntecedent
        '
        Me.lstAntecedent.Items.AddRange(New System.Windows.Forms.ListViewItem() {New System.Windows.Forms.ListViewItem("Task demand") With {.Tag = 1}, New System.Windows.Forms.ListViewItem("Transition") With {.Tag = 2}, New System.Windows.Forms.ListViewItem("Correction") With {.Tag = 4}, New System.Windows.Forms.ListViewItem("Peer conflict") With {.Tag = 8}, New System.Windows.Forms.ListViewItem("Unstructured time") With {.Tag = 16}})
        Me.lstAntecedent.CheckBoxes = True
        Me.lstAntecedent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAntecedent.Location = New System.Drawing.Point(0, 0)
        Me.lstAntecedent.Name = "lstAntecedent"
        Me.lstAntecedent.Size = New System.Drawing.Size(472, 174)
        Me.lstAntecedent.TabIndex = 0
        Me.lstAntecedent.UseCompatibleStateImageBehavior = False
        Me.lstAntecedent.View = System.Windows.Forms.View.List
        '
        'tabFunction
        '
        Me.tabFunction.Controls.Add(Me.lstFunction)
        Me.tabFunction.Location = New System.Drawing.Point(4, 22)
        Me.tabFunction.Name = "tabFunction"
        Me.tabFunction.Size = New System.Drawing.Size(472, 174)
        Me.tabFunction.TabIndex = 2
        Me.tabFunction.Text = "Function"
        Me.tabFunction.UseVisualStyleBackColor = True
        '
        'lstFunction
        '
        Me.lstFunction.Items.AddRange(New System.Windows.Forms.ListViewItem() {New System.Windows.Forms.ListViewItem("Attention") With {.Tag = 1}, New System.Windows.Forms.ListViewItem("Escape or avoidance") With {.Tag = 2}, New System.Windows.Forms.ListViewItem("Tangible") With {.Tag = 4}, New System.Windows.Forms.ListViewItem("Sensory") With {.Tag = 8}})
        Me.lstFunction.CheckBoxes = True
        Me.lstFunction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFunction.Location = New System.Drawing.Point(0, 0)
        Me.lstFunction.Name = "lstFunction"
        Me.lstFunction.Size = New System.Drawing.Size(472, 174)
        Me.lstFunction.TabIndex = 0
        Me.lstFunction.UseCompatibleStateImageBehavior = False
        Me.lstFunction.View = System.Windows.Forms.View.List
        '
        'tabOutcome
        '
        Me.tabOutcome.Controls.Add(Me.lstOutcome)
        Me.tabOutcome.Location = New System.Drawing.Point(4, 22)
        Me.tabOutcome.Name = "tabOutcome"
        Me.tabOutcome.Size = New System.Drawing.Size(472, 174)
        Me.tabOutcome.TabIndex = 3
        Me.tabOutcome.Text = "Outcome"
        Me.tabOutcome.UseVisualStyleBackColor = True
        '
        'lstOutcome
        '
        Me.lstOutcome.Items.AddRange(New System.Windows.Forms.ListViewItem() {New System.Windows.Forms.ListViewItem("Redirected") With {.Tag = 1}, New System.Windows.Forms.ListViewItem("Ignored") With {.Tag = 2}, New System.Windows.Forms.ListViewItem("Removed from setting") With {.Tag = 4}, New System.Windows.Forms.ListViewItem("Loss of privilege") With {.Tag = 8}})
        Me.lstOutcome.CheckBoxes = True
        Me.lstOutcome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstOutcome.Location = New System.Drawing.Point(0, 0)
        Me.lstOutcome.Name = "lstOutcome"
        Me.lstOutcome.Size = New System.Drawing.Size(472, 174)
        Me.lstOutcome.TabIndex = 0
        Me.lstOutcome.UseCompatibleStateImageBehavior = False
        Me.lstOutcome.View = System.Windows.Forms.View.List
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(0, 378)
        Label45.Name = "Label45"
        Label45.TabIndex = 16
        Label45.Text = "Setting"
        '
        'txtSetting
        '
        Me.txtSetting.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Setting", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtSetting.Location = New System.Drawing.Point(80, 375)
        Me.txtSetting.Name = "txtSetting"
        Me.txtSetting.ReadOnly = True
        Me.txtSetting.Size = New System.Drawing.Size(40, 20)
        Me.txtSetting.TabIndex = 17
        '
        'txtSettingText
        '
        Me.txtSettingText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "SettingText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtSettingText.Location = New System.Drawing.Point(130, 375)
        Me.txtSettingText.Name = "txtSettingText"
        Me.txtSettingText.ReadOnly = True
        Me.txtSettingText.Size = New System.Drawing.Size(350, 50)
        Me.txtSettingText.TabIndex = 18
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(0, 436)
        Label46.Name = "Label46"
        Label46.TabIndex = 19
        Label46.Text = "Antecedent"
        '
        'txtAntecedent
        '
        Me.txtAntecedent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Antecedent", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtAntecedent.Location = New System.Drawing.Point(80, 433)
        Me.txtAntecedent.Name = "txtAntecedent"
        Me.txtAntecedent.ReadOnly = True
        Me.txtAntecedent.Size = New System.Drawing.Size(40, 20)
        Me.txtAntecedent.TabIndex = 20
        '
        'txtAntecedentText
        '
        Me.txtAntecedentText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "AntecedentText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtAntecedentText.Location = New System.Drawing.Point(130, 433)
        Me.txtAntecedentText.Name = "txtAntecedentText"
        Me.txtAntecedentText.ReadOnly = True
        Me.txtAntecedentText.Size = New System.Drawing.Size(350, 50)
        Me.txtAntecedentText.TabIndex = 21
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(0, 494)
        Label47.Name = "Label47"
        Label47.TabIndex = 22
        Label47.Text = "Function"
        '
        'txtFunction
        '
        Me.txtFunction.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Function", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtFunction.Location = New System.Drawing.Point(80, 491)
        Me.txtFunction.Name = "txtFunction"
        Me.txtFunction.ReadOnly = True
        Me.txtFunction.Size = New System.Drawing.Size(40, 20)
        Me.txtFunction.TabIndex = 23
        '
        'txtFunctionText
        '
        Me.txtFunctionText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "FunctionText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtFunctionText.Location = New System.Drawing.Point(130, 491)
        Me.txtFunctionText.Name = "txtFunctionText"
        Me.txtFunctionText.ReadOnly = True
        Me.txtFunctionText.Size = New System.Drawing.Size(350, 50)
        Me.txtFunctionText.TabIndex = 24
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(0, 552)
        Label48.Name = "Label48"
        Label48.TabIndex = 25
        Label48.Text = "Outcome"
        '
        'txtOutcome
        '
        Me.txtOutcome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "Outcome", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtOutcome.Location = New System.Drawing.Point(80, 549)
        Me.txtOutcome.Name = "txtOutcome"
        Me.txtOutcome.ReadOnly = True
        Me.txtOutcome.Size = New System.Drawing.Size(40, 20)
        Me.txtOutcome.TabIndex = 26
        '
        'txtOutcomeText
        '
        Me.txtOutcomeText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "OutcomeText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtOutcomeText.Location = New System.Drawing.Point(130, 549)
        Me.txtOutcomeText.Name = "txtOutcomeText"
        Me.txtOutcomeText.ReadOnly = True
        Me.txtOutcomeText.Size = New System.Drawing.Size(350, 50)
        Me.txtOutcomeText.TabIndex = 27
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(500, 215)
        Label49.Name = "Label49"
        Label49.TabIndex = 28
        Label49.Text = "Educational impact"
        '
        'txtEducationalImpact
        '
        Me.txtEducationalImpact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "EducationalImpact", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtEducationalImpact.Location = New System.Drawing.Point(500, 235)
        Me.txtEducationalImpact.Multiline = True
        Me.txtEducationalImpact.Name = "txtEducationalImpact"
        Me.txtEducationalImpact.Size = New System.Drawing.Size(490, 100)
        Me.txtEducationalImpact.TabIndex = 29
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(500, 345)
        Label50.Name = "Label50"
        Label50.TabIndex = 30
        Label50.Text = "Evaluation results"
        '
        'txtEvaluationResults
        '
        Me.txtEvaluationResults.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBehaviorBindingSource, "EvaluationResults", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.txtEvaluationResults.Location = New System.Drawing.Point(500, 365)
        Me.txtEvaluationResults.Multiline = True
        Me.txtEvaluationResults.Name = "txtEvaluationResults"
        Me.txtEvaluationResults.Size = New System.Drawing.Size(490, 100)
        Me.txtEvaluationResults.TabIndex = 31
        '
        'btnViewFunctionalBehaviorRpt
        '
        Me.btnViewFunctionalBehaviorRpt.Location = New System.Drawing.Point(500, 480)
        Me.btnViewFunctionalBehaviorRpt.Name = "btnViewFunctionalBehaviorRpt"
        Me.btnViewFunctionalBehaviorRpt.Size = New System.Drawing.Size(220, 25)
        Me.btnViewFunctionalBehaviorRpt.TabIndex = 32
        Me.btnViewFunctionalBehaviorRpt.Text = "View Functional Behavior"
        Me.btnViewFunctionalBehaviorRpt.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(10, 10)
        Label51.Name = "Label51"
        Label51.TabIndex = 0
        Label51.Text = "Behaviors"
        '
        'CustomBehaviorDataGridView
        '
        Me.CustomBehaviorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BehaviorNumberDataGridViewTextBoxColumn2, Me.CustomDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn3})
        Me.CustomBehaviorDataGridView.AllowUserToAddRows = False
        Me.CustomBehaviorDataGridView.AllowUserToDeleteRows = False
        Me.CustomBehaviorDataGridView.AutoGenerateColumns = False
        Me.CustomBehaviorDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomBehaviorDataGridView.DataSource = Me.BehaviorBindingSource
        Me.CustomBehaviorDataGridView.Location = New System.Drawing.Point(10, 30)
        Me.CustomBehaviorDataGridView.Name = "CustomBehaviorDataGridView"
        Me.CustomBehaviorDataGridView.ReadOnly = True
        Me.CustomBehaviorDataGridView.RowHeadersVisible = False
        Me.CustomBehaviorDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomBehaviorDataGridView.Size = New System.Drawing.Size(480, 500)
        Me.CustomBehaviorDataGridView.TabIndex = 1
        '
        'BehaviorNumberDataGridViewTextBoxColumn2
        '
        Me.BehaviorNumberDataGridViewTextBoxColumn2.DataPropertyName = "BehaviorNumber"
        Me.BehaviorNumberDataGridViewTextBoxColumn2.FillWeight = 20
        Me.BehaviorNumberDataGridViewTextBoxColumn2.HeaderText = "No."
        Me.BehaviorNumberDataGridViewTextBoxColumn2.Name = "BehaviorNumberDataGridViewTextBoxColumn2"
        Me.BehaviorNumberDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CustomDataGridViewTextBoxColumn1
        '
        Me.CustomDataGridViewTextBoxColumn1.DataPropertyName = "Custom"
        Me.CustomDataGridViewTextBoxColumn1.FillWeight = 20
        Me.CustomDataGridViewTextBoxColumn1.HeaderText = "C"
        Me.CustomDataGridViewTextBoxColumn1.Name = "CustomDataGridViewTextBoxColumn1"
        Me.CustomDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn3
        '
        Me.DescriptionDataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.HeaderText = "Behavior"
        Me.DescriptionDataGridViewTextBoxColumn3.Name = "DescriptionDataGridViewTextBoxColumn3"
        Me.DescriptionDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(10, 543)
        Label52.Name = "Label52"
        Label52.TabIndex = 2
        Label52.Text = "No."
        '
        'txtCustomBehaviorNumber
        '
        Me.txtCustomBehaviorNumber.Location = New System.Drawing.Point(40, 540)
        Me.txtCustomBehaviorNumber.Name = "txtCustomBehaviorNumber"
        Me.txtCustomBehaviorNumber.Size = New System.Drawing.Size(50, 22)
        Me.txtCustomBehaviorNumber.TabIndex = 3
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(100, 543)
        Label53.Name = "Label53"
        Label53.TabIndex = 4
        Label53.Text = "C"
        '
        'txtCustomBehaviorIndicator
        '
        Me.txtCustomBehaviorIndicator.Location = New System.Drawing.Point(115, 540)
        Me.txtCustomBehaviorIndicator.Name = "txtCustomBehaviorIndicator"
        Me.txtCustomBehaviorIndicator.Size = New System.Drawing.Size(30, 22)
        Me.txtCustomBehaviorIndicator.TabIndex = 5
        '
        'txtCustomBehaviorDescription
        '
        Me.txtCustomBehaviorDescription.Location = New System.Drawing.Point(155, 540)
        Me.txtCustomBehaviorDescription.Name = "txtCustomBehaviorDescription"
        Me.txtCustomBehaviorDescription.Size = New System.Drawing.Size(335, 55)
        Me.txtCustomBehaviorDescription.TabIndex = 6
        '
        'btnAddCustomBehavior
        '
        Me.btnAddCustomBehavior.Location = New System.Drawing.Point(155, 605)
        Me.btnAddCustomBehavior.Name = "btnAddCustomBehavior"
        Me.btnAddCustomBehavior.Size = New System.Drawing.Size(100, 25)
        Me.btnAddCustomBehavior.TabIndex = 7
        Me.btnAddCustomBehavior.Text = "Add / Update"
        Me.btnAddCustomBehavior.UseVisualStyleBackColor = True
        '
        'btnEditCustomBehavior
        '
        Me.btnEditCustomBehavior.Location = New System.Drawing.Point(265, 605)
        Me.btnEditCustomBehavior.Name = "btnEditCustomBehavior"
        Me.btnEditCustomBehavior.Size = New System.Drawing.Size(60, 25)
        Me.btnEditCustomBehavior.TabIndex = 8
        Me.btnEditCustomBehavior.Text = "Edit"
        Me.btnEditCustomBehavior.UseVisualStyleBackColor = True
        '
        'tabCustom
        '
        Me.tabCustom.Controls.Add(Me.pgeCustomGoals)
        Me.tabCustom.Controls.Add(Me.pgeCustomObjectives)
        Me.tabCustom.Controls.Add(Me.pgeCustomInterventions)
        Me.tabCustom.Location = New System.Drawing.Point(510, 10)
        Me.tabCustom.Name = "tabCustom"
        Me.tabCustom.SelectedIndex = 0
        Me.tabCustom.Size = New System.Drawing.Size(500, 650)
        Me.tabCustom.TabIndex = 9
        '
        'pgeCustomGoals
        '
        Me.pgeCustomGoals.Controls.Add(Me.GoalDataGridView)
        Me.pgeCustomGoals.Controls.Add(Label54)
        Me.pgeCustomGoals.Controls.Add(Me.txtCustomGoalNumber)
        Me.pgeCustomGoals.Controls.Add(Label55)
        Me.pgeCustomGoals.Controls.Add(Me.txtCustomGoalIndicator)
        Me.pgeCustomGoals.Controls.Add(Me.txtCustomGoalDescription)
        Me.pgeCustomGoals.Controls.Add(Me.btnAddCustomGoal)
        Me.pgeCustomGoals.Controls.Add(Me.btnEditCustomGoal)
        Me.pgeCustomGoals.Location = New System.Drawing.Point(4, 22)
        Me.pgeCustomGoals.Name = "pgeCustomGoals"
        Me.pgeCustomGoals.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeCustomGoals.Size = New System.Drawing.Size(492, 624)
        Me.pgeCustomGoals.TabIndex = 0
        Me.pgeCustomGoals.Text = "Goals"
        Me.pgeCustomGoals.UseVisualStyleBackColor = True
        '
        'GoalDataGridView
        '
        Me.GoalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn3})
        Me.GoalDataGridView.AllowUserToAddRows = False
        Me.GoalDataGridView.AllowUserToDeleteRows = False
        Me.GoalDataGridView.AutoGenerateColumns = False
        Me.GoalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GoalDataGridView.DataSource = Me.BehaviorGoalBindingSource
        Me.GoalDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.GoalDataGridView.Name = "GoalDataGridView"
        Me.GoalDataGridView.ReadOnly = True
        Me.GoalDataGridView.RowHeadersVisible = False
        Me.GoalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GoalDataGridView.Size = New System.Drawing.Size(480, 500)
        Me.GoalDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "GoalNumber"
        Me.DataGridViewTextBoxColumn27.FillWeight = 20
        Me.DataGridViewTextBoxColumn27.HeaderText = "No."
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Custom"
        Me.DataGridViewTextBoxColumn28.FillWeight = 20
        Me.DataGridViewTextBoxColumn28.HeaderText = "C"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Goal"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(6, 523)
        Label54.Name = "Label54"
        Label54.TabIndex = 1
        Label54.Text = "No."
        '
        'txtCustomGoalNumber
        '
        Me.txtCustomGoalNumber.Location = New System.Drawing.Point(36, 520)
        Me.txtCustomGoalNumber.Name = "txtCustomGoalNumber"
        Me.txtCustomGoalNumber.Size = New System.Drawing.Size(50, 22)
        Me.txtCustomGoalNumber.TabIndex = 2
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(96, 523)
        Label55.Name = "Label55"
        Label55.TabIndex = 3
        Label55.Text = "C"
        '
        'txtCustomGoalIndicator
        '
        Me.txtCustomGoalIndicator.Location = New System.Drawing.Point(111, 520)
        Me.txtCustomGoalIndicator.Name = "txtCustomGoalIndicator"
        Me.txtCustomGoalIndicator.Size = New System.Drawing.Size(30, 22)
        Me.txtCustomGoalIndicator.TabIndex = 4
        '
        'txtCustomGoalDescription
        '
        Me.txtCustomGoalDescription.Location = New System.Drawing.Point(151, 520)
        Me.txtCustomGoalDescription.Name = "txtCustomGoalDescription"
        Me.txtCustomGoalDescription.Size = New System.Drawing.Size(335, 55)
        Me.txtCustomGoalDescription.TabIndex = 5
        '
        'btnAddCustomGoal
        '
        Me.btnAddCustomGoal.Location = New System.Drawing.Point(151, 585)
        Me.btnAddCustomGoal.Name = "btnAddCustomGoal"
        Me.btnAddCustomGoal.Size = New System.Drawing.Size(100, 25)
        Me.btnAddCustomGoal.TabIndex = 6
        Me.btnAddCustomGoal.Text = "Add / Update"
        Me.btnAddCustomGoal.UseVisualStyleBackColor = True
        '
        'btnEditCustomGoal
        '
        Me.btnEditCustomGoal.Location = New System.Drawing.Point(261, 585)
        Me.btnEditCustomGoal.Name = "btnEditCustomGoal"
        Me.btnEditCustomGoal.Size = New System.Drawing.Size(60, 25)
        Me.btnEditCustomGoal.TabIndex = 7
        Me.btnEditCustomGoal.Text = "Edit"
        Me.btnEditCustomGoal.UseVisualStyleBackColor = True
        '
        'pgeCustomObjectives
        '
        Me.pgeCustomObjectives.Controls.Add(Me.ObjectiveDataGridView)
        Me.pgeCustomObjectives.Controls.Add(Label56)
        Me.pgeCustomObjectives.Controls.Add(Me.txtCustomObjectiveNumber)
        Me.pgeCustomObjectives.Controls.Add(Label57)
        Me.pgeCustomObjectives.Controls.Add(Me.txtCustomObjectiveIndicator)
        Me.pgeCustomObjectives.Controls.Add(Me.txtCustomObjectiveDescription)
        Me.pgeCustomObjectives.Controls.Add(Me.btnAddCustomObjective)
        Me.pgeCustomObjectives.Controls.Add(Me.btnEditCustomObjective)
        Me.pgeCustomObjectives.Location = New System.Drawing.Point(4, 22)
        Me.pgeCustomObjectives.Name = "pgeCustomObjectives"
        Me.pgeCustomObjectives.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeCustomObjectives.Size = New System.Drawing.Size(492, 624)
        Me.pgeCustomObjectives.TabIndex = 1
        Me.pgeCustomObjectives.Text = "Objectives"
        Me.pgeCustomObjectives.UseVisualStyleBackColor = True
        '
        'ObjectiveDataGridView
        '
        Me.ObjectiveDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ONumber, Me.OCustom, Me.ODescription})
        Me.ObjectiveDataGridView.AllowUserToAddRows = False
        Me.ObjectiveDataGridView.AllowUserToDeleteRows = False
        Me.ObjectiveDataGridView.AutoGenerateColumns = False
        Me.ObjectiveDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ObjectiveDataGridView.DataSource = Me.BehaviorObjectiveBindingSource
        Me.ObjectiveDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ObjectiveDataGridView.Name = "ObjectiveDataGridView"
        Me.ObjectiveDataGridView.ReadOnly = True
        Me.ObjectiveDataGridView.RowHeadersVisible = False
        Me.ObjectiveDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ObjectiveDataGridView.Size = New System.Drawing.Size(480, 500)
        Me.ObjectiveDataGridView.TabIndex = 0
        '
        'ONumber
        '
        Me.ONumber.DataPropertyName = "ObjectiveNumber"
        Me.ONumber.FillWeight = 20
        Me.ONumber.HeaderText = "No."
        Me.ONumber.Name = "ONumber"
        Me.ONumber.ReadOnly = True
        '
        'OCustom
        '
        Me.OCustom.DataPropertyName = "Custom"
        Me.OCustom.FillWeight = 20
        Me.OCustom.HeaderText = "C"
        Me.OCustom.Name = "OCustom"
        Me.OCustom.ReadOnly = True
        '
        'ODescription
        '
        Me.ODescription.DataPropertyName = "Description"
        Me.ODescription.HeaderText = "Objective"
        Me.ODescription.Name = "ODescription"
        Me.ODescription.ReadOnly = True
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(6, 523)
        Label56.Name = "Label56"
        Label56.TabIndex = 1
        Label56.Text = "No."
        '
        'txtCustomObjectiveNumber
        '
        Me.txtCustomObjectiveNumber.Location = New System.Drawing.Point(36, 520)
        Me.txtCustomObjectiveNumber.Name = "txtCustomObjectiveNumber"
        Me.txtCustomObjectiveNumber.Size = New System.Drawing.Size(50, 22)
        Me.txtCustomObjectiveNumber.TabIndex = 2
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(96, 523)
        Label57.Name = "Label57"
        Label57.TabIndex = 3
        Label57.Text = "C"
        '
        'txtCustomObjectiveIndicator
        '
        Me.txtCustomObjectiveIndicator.Location = New System.Drawing.Point(111, 520)
        Me.txtCustomObjectiveIndicator.Name = "txtCustomObjectiveIndicator"
        Me.txtCustomObjectiveIndicator.Size = New System.Drawing.Size(30, 22)
        Me.txtCustomObjectiveIndicator.TabIndex = 4
        '
        'txtCustomObjectiveDescription
        '
        Me.txtCustomObjectiveDescription.Location = New System.Drawing.Point(151, 520)
        Me.txtCustomObjectiveDescription.Name = "txtCustomObjectiveDescription"
        Me.txtCustomObjectiveDescription.Size = New System.Drawing.Size(335, 55)
        Me.txtCustomObjectiveDescription.TabIndex = 5
        '
        'btnAddCustomObjective
        '
        Me.btnAddCustomObjective.Location = New System.Drawing.Point(151, 585)
        Me.btnAddCustomObjective.Name = "btnAddCustomObjective"
        Me.btnAddCustomObjective.Size = New System.Drawing.Size(100, 25)
        Me.btnAddCustomObjective.TabIndex = 6
        Me.btnAddCustomObjective.Text = "Add / Update"
        Me.btnAddCustomObjective.UseVisualStyleBackColor = True
        '
        'btnEditCustomObjective
        '
        Me.btnEditCustomObjective.Location = New System.Drawing.Point(261, 585)
        Me.btnEditCustomObjective.Name = "btnEditCustomObjective"
        Me.btnEditCustomObjective.Size = New System.Drawing.Size(60, 25)
        Me.btnEditCustomObjective.TabIndex = 7
        Me.btnEditCustomObjective.Text = "Edit"
        Me.btnEditCustomObjective.UseVisualStyleBackColor = True
        '
        'pgeCustomInterventions
        '
        Me.pgeCustomInterventions.Controls.Add(Me.InterventionDataGridView)
        Me.pgeCustomInterventions.Controls.Add(Label58)
        Me.pgeCustomInterventions.Controls.Add(Me.txtCustomInterventionNumber)
        Me.pgeCustomInterventions.Controls.Add(Label59)
        Me.pgeCustomInterventions.Controls.Add(Me.txtCustomInterventionIndicator)
        Me.pgeCustomInterventions.Controls.Add(Me.txtCustomInterventionDescription)
        Me.pgeCustomInterventions.Controls.Add(Me.btnAddCustomIntervention)
        Me.pgeCustomInterventions.Controls.Add(Me.btnEditCustomIntervention)
        Me.pgeCustomInterventions.Location = New System.Drawing.Point(4, 22)
        Me.pgeCustomInterventions.Name = "pgeCustomInterventions"
        Me.pgeCustomInterventions.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeCustomInterventions.Size = New System.Drawing.Size(492, 624)
        Me.pgeCustomInterventions.TabIndex = 2
        Me.pgeCustomInterventions.Text = "Interventions"
        Me.pgeCustomInterventions.UseVisualStyleBackColor = True
        '
        'InterventionDataGridView
        '
        Me.InterventionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Number, Me.UCustom, Me.IDescription})
        Me.InterventionDataGridView.AllowUserToAddRows = False
        Me.InterventionDataGridView.AllowUserToDeleteRows = False
        Me.InterventionDataGridView.AutoGenerateColumns = False
        Me.InterventionDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InterventionDataGridView.DataSource = Me.BehaviorInterventionBindingSource
        Me.InterventionDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.InterventionDataGridView.Name = "InterventionDataGridView"
        Me.InterventionDataGridView.ReadOnly = True
        Me.InterventionDataGridView.RowHeadersVisible = False
        Me.InterventionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InterventionDataGridView.Size = New System.Drawing.Size(480, 500)
        Me.InterventionDataGridView.TabIndex = 0
        '
        'Number
        '
        Me.Number.DataPropertyName = "InterventionNumber"
        Me.Number.FillWeight = 20
        Me.Number.HeaderText = "No."
        Me.Number.Name = "Number"
        Me.Number.ReadOnly = True
        '
        'UCustom
        '
        Me.UCustom.DataPropertyName = "Custom"
        Me.UCustom.FillWeight = 20
        Me.UCustom.HeaderText = "C"
        Me.UCustom.Name = "UCustom"
        Me.UCustom.ReadOnly = True
        '
        'IDescription
        '
        Me.IDescription.DataPropertyName = "Description"
        Me.IDescription.HeaderText = "Intervention"
        Me.IDescription.Name = "IDescription"
        Me.IDescription.ReadOnly = True
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(6, 523)
        Label58.Name = "Label58"
        Label58.TabIndex = 1
        Label58.Text = "No."
        '
        'txtCustomInterventionNumber
        '
        Me.txtCustomInterventionNumber.Location = New System.Drawing.Point(36, 520)
        Me.txtCustomInterventionNumber.Name = "txtCustomInterventionNumber"
        Me.txtCustomInterventionNumber.Size = New System.Drawing.Size(50, 22)
        Me.txtCustomInterventionNumber.TabIndex = 2
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(96, 523)
        Label59.Name = "Label59"
        Label59.TabIndex = 3
        Label59.Text = "C"
        '
        'txtCustomInterventionIndicator
        '
        Me.txtCustomInterventionIndicator.Location = New System.Drawing.Point(111, 520)
        Me.txtCustomInterventionIndicator.Name = "txtCustomInterventionIndicator"
        Me.txtCustomInterventionIndicator.Size = New System.Drawing.Size(30, 22)
        Me.txtCustomInterventionIndicator.TabIndex = 4
        '
        'txtCustomInterventionDescription
        '
        Me.txtCustomInterventionDescription.Location = New System.Drawing.Point(151, 520)
        Me.txtCustomInterventionDescription.Name = "txtCustomInterventionDescription"
        Me.txtCustomInterventionDescription.Size = New System.Drawing.Size(335, 55)
        Me.txtCustomInterventionDescription.TabIndex = 5
        '
        'btnAddCustomIntervention
        '
        Me.btnAddCustomIntervention.Location = New System.Drawing.Point(151, 585)
        Me.btnAddCustomIntervention.Name = "btnAddCustomIntervention"
        Me.btnAddCustomIntervention.Size = New System.Drawing.Size(100, 25)
        Me.btnAddCustomIntervention.TabIndex = 6
        Me.btnAddCustomIntervention.Text = "Add / Update"
        Me.btnAddCustomIntervention.UseVisualStyleBackColor = True
        '
        'btnEditCustomIntervention
        '
        Me.btnEditCustomIntervention.Location = New System.Drawing.Point(261, 585)
        Me.btnEditCustomIntervention.Name = "btnEditCustomIntervention"
        Me.btnEditCustomIntervention.Size = New System.Drawing.Size(60, 25)
        Me.btnEditCustomIntervention.TabIndex = 7
        Me.btnEditCustomIntervention.Text = "Edit"
        Me.btnEditCustomIntervention.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(10, 10)
        Label60.Name = "Label60"
        Label60.TabIndex = 0
        Label60.Text = "Forms"
        '
        'lstAppendix
        '
        Me.lstAppendix.FormattingEnabled = True
        Me.lstAppendix.Location = New System.Drawing.Point(10, 30)
        Me.lstAppendix.Name = "lstAppendix"
        Me.lstAppendix.Size = New System.Drawing.Size(300, 550)
        Me.lstAppendix.TabIndex = 1
        '
        'btnPrintAppendix
        '
        Me.btnPrintAppendix.Location = New System.Drawing.Point(10, 600)
        Me.btnPrintAppendix.Name = "btnPrintAppendix"
        Me.btnPrintAppendix.Size = New System.Drawing.Size(120, 25)
        Me.btnPrintAppendix.TabIndex = 2
        Me.btnPrintAppendix.Text = "Print"
        Me.btnPrintAppendix.UseVisualStyleBackColor = True
        '
        'pdfPictureBox
        '
        Me.pdfPictureBox.Location = New System.Drawing.Point(320, 10)
        Me.pdfPictureBox.Name = "pdfPictureBox"
        Me.pdfPictureBox.Size = New System.Drawing.Size(690, 650)
        Me.pdfPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pdfPictureBox.TabIndex = 3
        Me.pdfPictureBox.TabStop = False
        '
        'StudentDemographic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.Controls.Add(Me.tabBIM)
        Me.Controls.Add(Me.StudentBindingNavigator)
        Me.Name = "StudentDemographic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DEMO"
        CType(Me.BIM_DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBehaviorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBehaviorStudentGoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBehaviorStudentObjectiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBehaviorStudentInterventionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorGoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorObjectiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorInterventionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObjectiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterventionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StudentBindingNavigator.ResumeLayout(False)
        Me.StudentBindingNavigator.PerformLayout()
        CType(Me.stdBehaviorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBehaviorDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentBehaviorOnGoals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stdGoalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentGoalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentBehaviorOnObjectives, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stdObjectiveDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentObjectiveDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentBehaviorOnInterventions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stdInterventionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentInterventionDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentBehaviorOnStudentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentInterventionOnStudentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStudentBehaviorOnAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBehaviorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObjectiveDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterventionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pdfPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeCustomInterventions.ResumeLayout(False)
        Me.pgeCustomInterventions.PerformLayout()
        Me.pgeCustomObjectives.ResumeLayout(False)
        Me.pgeCustomObjectives.PerformLayout()
        Me.pgeCustomGoals.ResumeLayout(False)
        Me.pgeCustomGoals.PerformLayout()
        Me.tabCustom.ResumeLayout(False)
        Me.tabOutcome.ResumeLayout(False)
        Me.tabOutcome.PerformLayout()
        Me.tabFunction.ResumeLayout(False)
        Me.tabFunction.PerformLayout()
        Me.tabAntecedent.ResumeLayout(False)
        Me.tabAntecedent.PerformLayout()
        Me.tabSetting.ResumeLayout(False)
        Me.tabSetting.PerformLayout()
        Me.tabFBAproperties.ResumeLayout(False)
        Me.pnlBehaviorAssessment.ResumeLayout(False)
        Me.pnlBehaviorAssessment.PerformLayout()
        Me.gbInterventionSuccess.ResumeLayout(False)
        Me.gbInterventionSuccess.PerformLayout()
        Me.gbRepeatGrade.ResumeLayout(False)
        Me.gbRepeatGrade.PerformLayout()
        Me.gbParentConcern.ResumeLayout(False)
        Me.gbParentConcern.PerformLayout()
        Me.pnlStudentHistory.ResumeLayout(False)
        Me.pnlStudentHistory.PerformLayout()
        Me.grpObservationDate.ResumeLayout(False)
        Me.grpObservationDate.PerformLayout()
        Me.pgeAppendix.ResumeLayout(False)
        Me.pgeAppendix.PerformLayout()
        Me.pgeCustom.ResumeLayout(False)
        Me.pgeCustom.PerformLayout()
        Me.pgeReports.ResumeLayout(False)
        Me.pgeReports.PerformLayout()
        Me.pgeStudentIntervention.ResumeLayout(False)
        Me.pgeStudentIntervention.PerformLayout()
        Me.pgeStudentObjective.ResumeLayout(False)
        Me.pgeStudentObjective.PerformLayout()
        Me.pgeStudentGoal.ResumeLayout(False)
        Me.pgeStudentGoal.PerformLayout()
        Me.pgeStudentBehaviors.ResumeLayout(False)
        Me.pgeStudentBehaviors.PerformLayout()
        Me.pgeStudents.ResumeLayout(False)
        Me.pgeStudents.PerformLayout()
        Me.tabBIM.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRemoveGoal As System.Windows.Forms.Button
    Friend WithEvents btnRemoveObjectives As System.Windows.Forms.Button
    Friend WithEvents btnRemoveIntervention As System.Windows.Forms.Button
    Friend WithEvents btnAddCustomBehaviorFromStudentBehavior As System.Windows.Forms.Button
    Friend WithEvents btnAddCustomGoalFromStudentGoals As System.Windows.Forms.Button
    Friend WithEvents btnAddCustomObjectivesFromStudentObjectives As System.Windows.Forms.Button
    Friend WithEvents btnAddCustomInterventionsFromStudentInterventions As System.Windows.Forms.Button
End Class
