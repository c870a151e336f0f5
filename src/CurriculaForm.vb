<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CurriculaForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TeachersMIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StudentsMIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ForChoosenSubjectsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ForChoosenHoursToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThroughTheYearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MetaGroupsMenuItem As ToolStripMenuItem
    Friend WithEvents SetDefaultCurricula As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimeSheetInputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MethaComplexToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CurriculaInputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplittingSchoolGroupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeThroughTheYearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HoursPerWeekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TeachersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumberOfStudentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeCurThroughTheYearToolStripMenuItem As ToolStripMenuItem

    Dim IsNotLoadedYet As Boolean = True
    ''' <summary>
    ''' Stays Nothing until code assigns a table, so reads before that must check for Nothing.
    ''' </summary>
    Dim CURDataTable As DataTable
    ''' <summary>
    ''' Field initializers run before the constructor body, so this binding source and AllSubjects
    ''' already exist when InitializeComponent runs.
    ''' </summary>
    Dim CURBindingSource As New BindingSource
    Public AllSubjects As New AllLists.SubjectsDataTable
    Dim ShowNoTeacherTimesheet As Boolean = False
    Dim ShowNoStudentTimeSheet As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every designer control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False (finalizer path), managed components must not be touched;
            ' components may also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is always disposed even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
