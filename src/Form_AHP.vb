' Declares the designer-generated half of a partial Windows form. It holds the form's labels, menu
' items and file dialogs, releases its component container on disposal, and keeps loop counters,
' flags and eigenvalue and consistency results as form fields so their values persist between
' event-handler calls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_AHP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only during an explicit dispose (disposing True)
        ' and only when it was created, since it stays Nothing if no designer components were
        ' added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, so its controls and window handle are released
        ' even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents means any method with a Handles clause on one of these fields is attached
    ''' whenever a control is assigned to that field, and detached when it is replaced.
    ''' </summary>
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lblFlagga As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFlagga As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAHPHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAboutAHP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuFileExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAnalysisClearForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAnalysisCalculateWeights As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpWeightDiagram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' As form fields, i and j keep their last values between calls, so a loop that reuses them
    ''' must reset them first.
    ''' </summary>
    Dim i As Integer 'global counter
    Dim j As Integer 'global counter
    Dim flagga1 As Boolean
    Dim flagga2 As Boolean

    Dim intF As Integer

    Dim dblLambdaMax As Double 'Maximum Eigen Value
    Dim dblConsistencyIndex As Double 'a value to measure closeness
    ''' <summary>
    ''' Declared without bounds, this array is Nothing until one is assigned, so indexing it earlier
    ''' throws.
    ''' </summary>
    Dim dblRandomIndex() As Double 'consistency index of randomly generated pair-wise matrices
    Dim dblConsistencyRatio As Double ' Consistency ratio is the consistency index divided by the random index
    ' add variable for the Save option
    Dim strFileName As String
    Dim txtFileOut As String

End Class
