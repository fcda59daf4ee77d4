' Declares the controls, binding sources and typed table adapter of a Windows Forms form for
' student records, plus a few private fields of form state. Every control field is declared
' WithEvents, so a method of the class can subscribe to that control's events with a Handles
' clause instead of AddHandler. Because the class is Partial, these declarations merge with the
' class's other parts into one form type.
Imports System.ComponentModel


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class StudentDemographic
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Container for designer-created components. Like any reference field it is Nothing until
    ''' assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnGoToStudentBehaviorsFromGoals As System.Windows.Forms.Button
    Friend WithEvents btnGoToStudentBehaviorsFromObjectives As System.Windows.Forms.Button
    Friend WithEvents btnGoToStudents As System.Windows.Forms.Button
    ''' <summary>
    ''' A second binding source; a DataGridView shows rows through whichever binding source its
    ''' DataSource names.
    ''' </summary>
    Friend WithEvents BehaviorStudentBehaviorBindingSource1 As BindingSource
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Despite its name, this column is typed as a text box column, so its cells show values as
    ''' text, not check boxes.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BehaviorBindingSource As BindingSource
    ''' <summary>
    ''' Typed table adapter from the generated dataset namespace; it moves rows between the database
    ''' and the Behavior data table.
    ''' </summary>
    Friend WithEvents BehaviorTableAdapter As DEMO.BIM_DataDataSetTableAdapters.BehaviorTableAdapter
    Friend WithEvents btnEditCustomBehavior As Button
    Friend WithEvents BehaviorGoalBindingSource As BindingSource
    ''' <summary>
    ''' Grid for goal rows. It can reach them through a binding source such as
    ''' BehaviorGoalBindingSource.
    ''' </summary>
    Friend WithEvents GoalDataGridView As DataGridView
    Friend WithEvents pdfPictureBox As PictureBox
    Friend WithEvents btnEditCustomGoal As Button
    Friend WithEvents txtCustomBehaviorIndicator As RichTextBox
    Friend WithEvents txtCustomGoalIndicator As RichTextBox
    ''' <summary>
    ''' Grid column of plain text cells; the names of this group repeat those of the behavior
    ''' columns with numeric suffixes.
    ''' </summary>
    Friend WithEvents BehaviorNumberDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents CustomDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents BehaviorIDDataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents pnlStudentHistory As Panel
    ''' <summary>
    ''' The radio buttons of each group box are mutually exclusive, so checking one clears the
    ''' other.
    ''' </summary>
    Friend WithEvents gbRepeatGrade As GroupBox
    Friend WithEvents rbRepeatGradeYes As RadioButton
    Friend WithEvents rbRepeatGradeNo As RadioButton
    Friend WithEvents gbParentConcern As GroupBox
    Friend WithEvents rbHistoryConcernNo As RadioButton
    Friend WithEvents rbHistoryConcernYes As RadioButton
    Friend WithEvents txtVisionScreening As TextBox
    Friend WithEvents txtHearingScreening As TextBox
    Friend WithEvents WhenRepeatedTextBox As TextBox
    Friend WithEvents pnlBehaviorAssessment As Panel
    Friend WithEvents txtEvaluationResults As TextBox
    Friend WithEvents txtEducationalImpact As TextBox
    Friend WithEvents txtAssessor As TextBox
    Friend WithEvents dgvStudentBehaviorOnAssessment As DataGridView
    Friend WithEvents InformationSourceComboBox As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn69 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A second grid, separate from the assessment grid above, with its own columns and rows.
    ''' </summary>
    Friend WithEvents dgvStudentInterventionOnStudentHistory As DataGridView
    Friend WithEvents dtInterventionDate As DateTimePicker
    Friend WithEvents btnViewInterventionStrategiesRpt As Button
    Friend WithEvents btnViewFunctionalBehaviorRpt As Button
    Friend WithEvents txtCustomObjectiveIndicator As RichTextBox
    Friend WithEvents dtObservationDate As DateTimePicker
    ''' <summary>
    ''' String field that is Nothing until assigned.
    ''' </summary>
    Private appPath As String
    ''' <summary>
    ''' These Integer positions start at zero, the language default, until code of the class sets
    ''' them.
    ''' </summary>
    Private currentStudentPos As Integer
    Private currentBehaviorPos As Integer
    Private currentInterventionPos As Integer
    ''' <summary>
    ''' String field used as a display member name; it is Nothing until assigned.
    ''' </summary>
    Private ToolStripStudentSearch_DisplayMember As String
End Class
