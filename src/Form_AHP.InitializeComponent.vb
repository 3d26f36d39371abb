Partial Public Class Form_AHP
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_AHP))
		Me.Label1 = New System.Windows.Forms.Label
		Me.txtFeature1 = New System.Windows.Forms.TextBox
		Me.txtFeature2 = New System.Windows.Forms.TextBox
		Me.txtFeature3 = New System.Windows.Forms.TextBox
		Me.txtFeature4 = New System.Windows.Forms.TextBox
		Me.txtFeature5 = New System.Windows.Forms.TextBox
		Me.txtFeature6 = New System.Windows.Forms.TextBox
		Me.txtFeature7 = New System.Windows.Forms.TextBox
		Me.txtFeature8 = New System.Windows.Forms.TextBox
		Me.txtFeature9 = New System.Windows.Forms.TextBox
		Me.txtFeature10 = New System.Windows.Forms.TextBox
		Me.txtW1_2 = New System.Windows.Forms.TextBox
		Me.txtW1_3 = New System.Windows.Forms.TextBox
		Me.txtW2_3 = New System.Windows.Forms.TextBox
		Me.txtW1_4 = New System.Windows.Forms.TextBox
		Me.txtW2_4 = New System.Windows.Forms.TextBox
		Me.txtW3_4 = New System.Windows.Forms.TextBox
		Me.txtW1_5 = New System.Windows.Forms.TextBox
		Me.txtW2_5 = New System.Windows.Forms.TextBox
		Me.txtW3_5 = New System.Windows.Forms.TextBox
		Me.txtW4_5 = New System.Windows.Forms.TextBox
		Me.txtW1_6 = New System.Windows.Forms.TextBox
		Me.txtW2_6 = New System.Windows.Forms.TextBox
		Me.txtW3_6 = New System.Windows.Forms.TextBox
		Me.txtW4_6 = New System.Windows.Forms.TextBox
		Me.txtW5_6 = New System.Windows.Forms.TextBox
		Me.txtW1_7 = New System.Windows.Forms.TextBox
		Me.txtW2_7 = New System.Windows.Forms.TextBox
		Me.txtW3_7 = New System.Windows.Forms.TextBox
		Me.txtW4_7 = New System.Windows.Forms.TextBox
		Me.txtW5_7 = New System.Windows.Forms.TextBox
		Me.txtW6_7 = New System.Windows.Forms.TextBox
		Me.txtW1_8 = New System.Windows.Forms.TextBox
		Me.txtW2_8 = New System.Windows.Forms.TextBox
		Me.txtW3_8 = New System.Windows.Forms.TextBox
		Me.txtW4_8 = New System.Windows.Forms.TextBox
		Me.txtW5_8 = New System.Windows.Forms.TextBox
		Me.txtW6_8 = New System.Windows.Forms.TextBox
		Me.txtW7_8 = New System.Windows.Forms.TextBox
		Me.txtW1_9 = New System.Windows.Forms.TextBox
		Me.txtW2_9 = New System.Windows.Forms.TextBox
		Me.txtW3_9 = New System.Windows.Forms.TextBox
		Me.txtW4_9 = New System.Windows.Forms.TextBox
		Me.txtW5_9 = New System.Windows.Forms.TextBox
		Me.txtW6_9 = New System.Windows.Forms.TextBox
		Me.txtW7_9 = New System.Windows.Forms.TextBox
		Me.txtW8_9 = New System.Windows.Forms.TextBox
		Me.txtW1_10 = New System.Windows.Forms.TextBox
		Me.txtW2_10 = New System.Windows.Forms.TextBox
		Me.txtW3_10 = New System.Windows.Forms.TextBox
		Me.txtW4_10 = New System.Windows.Forms.TextBox
		Me.txtW5_10 = New System.Windows.Forms.TextBox
		Me.txtW6_10 = New System.Windows.Forms.TextBox
		Me.txtW7_10 = New System.Windows.Forms.TextBox
		Me.txtW8_10 = New System.Windows.Forms.TextBox
		Me.txtW9_10 = New System.Windows.Forms.TextBox
		Me.lbldiag1 = New System.Windows.Forms.Label
		Me.lbldiag2 = New System.Windows.Forms.Label
		Me.lbldiag3 = New System.Windows.Forms.Label
		Me.lbldiag4 = New System.Windows.Forms.Label
		Me.lbldiag5 = New System.Windows.Forms.Label
		Me.lbldiag6 = New System.Windows.Forms.Label
		Me.lbldiag7 = New System.Windows.Forms.Label
		Me.lbldiag8 = New System.Windows.Forms.Label
		Me.lbldiag9 = New System.Windows.Forms.Label
		Me.lbldiag10 = New System.Windows.Forms.Label
		Me.lblW2_1 = New System.Windows.Forms.Label
		Me.lblW3_1 = New System.Windows.Forms.Label
		Me.lblW3_2 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.lblWR1 = New System.Windows.Forms.Label
		Me.lblFeature10 = New System.Windows.Forms.Label
		Me.lblWR2 = New System.Windows.Forms.Label
		Me.lblFeature9 = New System.Windows.Forms.Label
		Me.lblWR3 = New System.Windows.Forms.Label
		Me.lblFeature8 = New System.Windows.Forms.Label
		Me.lblWR4 = New System.Windows.Forms.Label
		Me.lblFeature7 = New System.Windows.Forms.Label
		Me.lblWR5 = New System.Windows.Forms.Label
		Me.lblFeature6 = New System.Windows.Forms.Label
		Me.lblWR6 = New System.Windows.Forms.Label
		Me.lblWR7 = New System.Windows.Forms.Label
		Me.lblFeature5 = New System.Windows.Forms.Label
		Me.lblWR8 = New System.Windows.Forms.Label
		Me.lblFeature4 = New System.Windows.Forms.Label
		Me.lblWR9 = New System.Windows.Forms.Label
		Me.lblFeature3 = New System.Windows.Forms.Label
		Me.lblWR10 = New System.Windows.Forms.Label
		Me.lblFeature2 = New System.Windows.Forms.Label
		Me.lblFeature1 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.lblW4_1 = New System.Windows.Forms.Label
		Me.lblW4_2 = New System.Windows.Forms.Label
		Me.lblW4_3 = New System.Windows.Forms.Label
		Me.lblW5_1 = New System.Windows.Forms.Label
		Me.lblW5_2 = New System.Windows.Forms.Label
		Me.lblW5_3 = New System.Windows.Forms.Label
		Me.lblW5_4 = New System.Windows.Forms.Label
		Me.lblW6_1 = New System.Windows.Forms.Label
		Me.lblW6_2 = New System.Windows.Forms.Label
		Me.lblW6_3 = New System.Windows.Forms.Label
		Me.lblW6_4 = New System.Windows.Forms.Label
		Me.lblW6_5 = New System.Windows.Forms.Label
		Me.lblW7_1 = New System.Windows.Forms.Label
		Me.lblW7_2 = New System.Windows.Forms.Label
		Me.lblW7_3 = New System.Windows.Forms.Label
		Me.lblW7_4 = New System.Windows.Forms.Label
		Me.lblW7_5 = New System.Windows.Forms.Label
		Me.lblW7_6 = New System.Windows.Forms.Label
		Me.lblW8_1 = New System.Windows.Forms.Label
		Me.lblW8_2 = New System.Windows.Forms.Label
		Me.lblW8_3 = New System.Windows.Forms.Label
		Me.lblW8_4 = New System.Windows.Forms.Label
		Me.lblW8_5 = New System.Windows.Forms.Label
		Me.lblW8_6 = New System.Windows.Forms.Label
		Me.lblW8_7 = New System.Windows.Forms.Label
		Me.lblW9_1 = New System.Windows.Forms.Label
		Me.lblW9_2 = New System.Windows.Forms.Label
		Me.lblW9_3 = New System.Windows.Forms.Label
		Me.lblW9_4 = New System.Windows.Forms.Label
		Me.lblW9_5 = New System.Windows.Forms.Label
		Me.lblW9_6 = New System.Windows.Forms.Label
		Me.lblW9_7 = New System.Windows.Forms.Label
		Me.lblW9_8 = New System.Windows.Forms.Label
		Me.lblW10_1 = New System.Windows.Forms.Label
		Me.lblW10_2 = New System.Windows.Forms.Label
		Me.lblW10_3 = New System.Windows.Forms.Label
		Me.lblW10_4 = New System.Windows.Forms.Label
		Me.lblW10_5 = New System.Windows.Forms.Label
		Me.lblW10_6 = New System.Windows.Forms.Label
		Me.lblW10_7 = New System.Windows.Forms.Label
		Me.lblW10_8 = New System.Windows.Forms.Label
		Me.lblW10_9 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.lblRank1 = New System.Windows.Forms.Label
		Me.lblRank2 = New System.Windows.Forms.Label
		Me.lblRank3 = New System.Windows.Forms.Label
		Me.lblRank4 = New System.Windows.Forms.Label
		Me.lblRank5 = New System.Windows.Forms.Label
		Me.lblRank6 = New System.Windows.Forms.Label
		Me.lblRank7 = New System.Windows.Forms.Label
		Me.lblRank8 = New System.Windows.Forms.Label
		Me.lblRank9 = New System.Windows.Forms.Label
		Me.lblRank10 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.lblFeat1 = New System.Windows.Forms.Label
		Me.lblFeat2 = New System.Windows.Forms.Label
		Me.lblFeat3 = New System.Windows.Forms.Label
		Me.lblFeat4 = New System.Windows.Forms.Label
		Me.lblFeat5 = New System.Windows.Forms.Label
		Me.lblFeat6 = New System.Windows.Forms.Label
		Me.lblFeat7 = New System.Windows.Forms.Label
		Me.lblFeat8 = New System.Windows.Forms.Label
		Me.lblFeat9 = New System.Windows.Forms.Label
		Me.lblFeat10 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.lblConsistencyCheck2 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.lblConsistencyCheck = New System.Windows.Forms.Label
		Me.lblConsistencyRatio = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.btnCalculate = New System.Windows.Forms.Button
		Me.lbl1 = New System.Windows.Forms.Label
		Me.lbl2 = New System.Windows.Forms.Label
		Me.lbl3 = New System.Windows.Forms.Label
		Me.lbl4 = New System.Windows.Forms.Label
		Me.lbl5 = New System.Windows.Forms.Label
		Me.lbl6 = New System.Windows.Forms.Label
		Me.lbl7 = New System.Windows.Forms.Label
		Me.lbl8 = New System.Windows.Forms.Label
		Me.lbl9 = New System.Windows.Forms.Label
		Me.lbl10 = New System.Windows.Forms.Label
		Me.lblFlagga = New System.Windows.Forms.Label
		Me.GroupBoxFlagga = New System.Windows.Forms.GroupBox
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileExport = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem
		Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAnalysisClearForm = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAnalysisCalculateWeights = New System.Windows.Forms.ToolStripMenuItem
		Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAHPHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpWeightDiagram = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelpAboutAHP = New System.Windows.Forms.ToolStripMenuItem
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		Me.Label2 = New System.Windows.Forms.Label
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBoxFlagga.SuspendLayout()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.Name = "Label1"
		'
		'txtFeature1
		'
		Me.txtFeature1.AcceptsReturn = True
		resources.ApplyResources(Me.txtFeature1, "txtFeature1")
		Me.txtFeature1.Name = "txtFeature1"
		'
		'txtFeature2
		'
		Me.txtFeature2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
		resources.ApplyResources(Me.txtFeature2, "txtFeature2")
		Me.txtFeature2.Name = "txtFeature2"
		'
		'txtFeature3
		'
		resources.ApplyResources(Me.txtFeature3, "txtFeature3")
		Me.txtFeature3.Name = "txtFeature3"
		'
		'txtFeature4
		'
		resources.ApplyResources(Me.txtFeature4, "txtFeature4")
		Me.txtFeature4.Name = "txtFeature4"
		'
		'txtFeature5
		'
		resources.ApplyResources(Me.txtFeature5, "txtFeature5")
		Me.txtFeature5.Name = "txtFeature5"
		'
		'txtFeature6
		'
		resources.ApplyResources(Me.txtFeature6, "txtFeature6")
		Me.txtFeature6.Name = "txtFeature6"
		'
		'txtFeature7
		'
		resources.ApplyResources(Me.txtFeature7, "txtFeature7")
		Me.txtFeature7.Name = "txtFeature7"
		'
		'txtFeature8
		'
		resources.ApplyResources(Me.txtFeature8, "txtFeature8")
		Me.txtFeature8.Name = "txtFeature8"
		'
		'txtFeature9
		'
		resources.ApplyResources(Me.txtFeature9, "txtFeature9")
		Me.txtFeature9.Name = "txtFeature9"
		'
		'txtFeature10
		'
		resources.ApplyResources(Me.txtFeature10, "txtFeature10")
		Me.txtFeature10.Name = "txtFeature10"
		'
		'txtW1_2
		'
		resources.ApplyResources(Me.txtW1_2, "txtW1_2")
		Me.txtW1_2.Name = "txtW1_2"
		'
		'txtW1_3
		'
		resources.ApplyResources(Me.txtW1_3, "txtW1_3")
		Me.txtW1_3.Name = "txtW1_3"
		'
		'txtW2_3
		'
		resources.ApplyResources(Me.txtW2_3, "txtW2_3")
		Me.txtW2_3.Name = "txtW2_3"
		'
		'txtW1_4
		'
		resources.ApplyResources(Me.txtW1_4, "txtW1_4")
		Me.txtW1_4.Name = "txtW1_4"
		'
		'txtW2_4
		'
		resources.ApplyResources(Me.txtW2_4, "txtW2_4")
		Me.txtW2_4.Name = "txtW2_4"
		'
		'txtW3_4
		'
		resources.ApplyResources(Me.txtW3_4, "txtW3_4")
		Me.txtW3_4.Name = "txtW3_4"
		'
		'txtW1_5
		'
		resources.ApplyResources(Me.txtW1_5, "txtW1_5")
		Me.txtW1_5.Name = "txtW1_5"
		'
		'txtW2_5
		'
		resources.ApplyResources(Me.txtW2_5, "txtW2_5")
		Me.txtW2_5.Name = "txtW2_5"
		'
		'txtW3_5
		'
		resources.ApplyResources(Me.txtW3_5, "txtW3_5")
		Me.txtW3_5.Name = "txtW3_5"
		'
		'txtW4_5
		'
		resources.ApplyResources(Me.txtW4_5, "txtW4_5")
		Me.txtW4_5.Name = "txtW4_5"
		'
		'txtW1_6
		'
		resources.ApplyResources(Me.txtW1_6, "txtW1_6")
		Me.txtW1_6.Name = "txtW1_6"
		'
		'txtW2_6
		'
		resources.ApplyResources(Me.txtW2_6, "txtW2_6")
		Me.txtW2_6.Name = "txtW2_6"
		'
		'txtW3_6
		'
		resources.ApplyResources(Me.txtW3_6, "txtW3_6")
		Me.txtW3_6.Name = "txtW3_6"
		'
		'txtW4_6
		'
		resources.ApplyResources(Me.txtW4_6, "txtW4_6")
		Me.txtW4_6.Name = "txtW4_6"
		'
		'txtW5_6
		'
		resources.ApplyResources(Me.txtW5_6, "txtW5_6")
		Me.txtW5_6.Name = "txtW5_6"
		'
		'txtW1_7
		'
		resources.ApplyResources(Me.txtW1_7, "txtW1_7")
		Me.txtW1_7.Name = "txtW1_7"
		'
		'txtW2_7
		'
		resources.ApplyResources(Me.txtW2_7, "txtW2_7")
		Me.txtW2_7.Name = "txtW2_7"
		'
		'txtW3_7
		'
		resources.ApplyResources(Me.txtW3_7, "txtW3_7")
		Me.txtW3_7.Name = "txtW3_7"
		'
		'txtW4_7
		'
		resources.ApplyResources(Me.txtW4_7, "txtW4_7")
		Me.txtW4_7.Name = "txtW4_7"
		'
		'txtW5_7
		'
		resources.ApplyResources(Me.txtW5_7, "txtW5_7")
		Me.txtW5_7.Name = "txtW5_7"
		'
		'txtW6_7
		'
		resources.ApplyResources(Me.txtW6_7, "txtW6_7")
		Me.txtW6_7.Name = "txtW6_7"
		'
		'txtW1_8
		'
		resources.ApplyResources(Me.txtW1_8, "txtW1_8")
		Me.txtW1_8.Name = "txtW1_8"
		'
		'txtW2_8
		'
		resources.ApplyResources(Me.txtW2_8, "txtW2_8")
		Me.txtW2_8.Name = "txtW2_8"
		'
		'txtW3_8
		'
		resources.ApplyResources(Me.txtW3_8, "txtW3_8")
		Me.txtW3_8.Name = "txtW3_8"
		'
		'txtW4_8
		'
		resources.ApplyResources(Me.txtW4_8, "txtW4_8")
		Me.txtW4_8.Name = "txtW4_8"
		'
		'txtW5_8
		'
		resources.ApplyResources(Me.txtW5_8, "txtW5_8")
		Me.txtW5_8.Name = "txtW5_8"
		'
		'txtW6_8
		'
		resources.ApplyResources(Me.txtW6_8, "txtW6_8")
		Me.txtW6_8.Name = "txtW6_8"
		'
		'txtW7_8
		'
		resources.ApplyResources(Me.txtW7_8, "txtW7_8")
		Me.txtW7_8.Name = "txtW7_8"
		'
		'txtW1_9
		'
		resources.ApplyResources(Me.txtW1_9, "txtW1_9")
		Me.txtW1_9.Name = "txtW1_9"
		'
		'txtW2_9
		'
		resources.ApplyResources(Me.txtW2_9, "txtW2_9")
		Me.txtW2_9.Name = "txtW2_9"
		'
		'txtW3_9
		'
		resources.ApplyResources(Me.txtW3_9, "txtW3_9")
		Me.txtW3_9.Name = "txtW3_9"
		'
		'txtW4_9
		'
		resources.ApplyResources(Me.txtW4_9, "txtW4_9")
		Me.txtW4_9.Name = "txtW4_9"
		'
		'txtW5_9
		'
		resources.ApplyResources(Me.txtW5_9, "txtW5_9")
		Me.txtW5_9.Name = "txtW5_9"
		'
		'txtW6_9
		'
		resources.ApplyResources(Me.txtW6_9, "txtW6_9")
		Me.txtW6_9.Name = "txtW6_9"
		'
		'txtW7_9
		'
		resources.ApplyResources(Me.txtW7_9, "txtW7_9")
		Me.txtW7_9.Name = "txtW7_9"
		'
		'txtW8_9
		'
		resources.ApplyResources(Me.txtW8_9, "txtW8_9")
		Me.txtW8_9.Name = "txtW8_9"
		'
		'txtW1_10
		'
		resources.ApplyResources(Me.txtW1_10, "txtW1_10")
		Me.txtW1_10.Name = "txtW1_10"
		'
		'txtW2_10
		'
		resources.ApplyResources(Me.txtW2_10, "txtW2_10")
		Me.txtW2_10.Name = "txtW2_10"
		'
		'txtW3_10
		'
		resources.ApplyResources(Me.txtW3_10, "txtW3_10")
		Me.txtW3_10.Name = "txtW3_10"
		'
		'txtW4_10
		'
		resources.ApplyResources(Me.txtW4_10, "txtW4_10")
		Me.txtW4_10.Name = "txtW4_10"
		'
		'txtW5_10
		'
		resources.ApplyResources(Me.txtW5_10, "txtW5_10")
		Me.txtW5_10.Name = "txtW5_10"
		'
		'txtW6_10
		'
		resources.ApplyResources(Me.txtW6_10, "txtW6_10")
		Me.txtW6_10.Name = "txtW6_10"
		'
		'txtW7_10
		'
		resources.ApplyResources(Me.txtW7_10, "txtW7_10")
		Me.txtW7_10.Name = "txtW7_10"
		'
		'txtW8_10
		'
		resources.ApplyResources(Me.txtW8_10, "txtW8_10")
		Me.txtW8_10.Name = "txtW8_10"
		'
		'txtW9_10
		'
		resources.ApplyResources(Me.txtW9_10, "txtW9_10")
		Me.txtW9_10.Name = "txtW9_10"
		'
		'lbldiag1
		'
		resources.ApplyResources(Me.lbldiag1, "lbldiag1")
		Me.lbldiag1.Name = "lbldiag1"
		'
		'lbldiag2
		'
		resources.ApplyResources(Me.lbldiag2, "lbldiag2")
		Me.lbldiag2.Name = "lbldiag2"
		'
		'lbldiag3
		'
		resources.ApplyResources(Me.lbldiag3, "lbldiag3")
		Me.lbldiag3.Name = "lbldiag3"
		'
		'lbldiag4
		'
		resources.ApplyResources(Me.lbldiag4, "lbldiag4")
		Me.lbldiag4.Name = "lbldiag4"
		'
		'lbldiag5
		'
		resources.ApplyResources(Me.lbldiag5, "lbldiag5")
		Me.lbldiag5.Name = "lbldiag5"
		'
		'lbldiag6
		'
		resources.ApplyResources(Me.lbldiag6, "lbldiag6")
		Me.lbldiag6.Name = "lbldiag6"
		'
		'lbldiag7
		'
		resources.ApplyResources(Me.lbldiag7, "lbldiag7")
		Me.lbldiag7.Name = "lbldiag7"
		'
		'lbldiag8
		'
		resources.ApplyResources(Me.lbldiag8, "lbldiag8")
		Me.lbldiag8.Name = "lbldiag8"
		'
		'lbldiag9
		'
		resources.ApplyResources(Me.lbldiag9, "lbldiag9")
		Me.lbldiag9.Name = "lbldiag9"
		'
		'lbldiag10
		'
		resources.ApplyResources(Me.lbldiag10, "lbldiag10")
		Me.lbldiag10.Name = "lbldiag10"
		'
		'lblW2_1
		'
		resources.ApplyResources(Me.lblW2_1, "lblW2_1")
		Me.lblW2_1.Name = "lblW2_1"
		'
		'lblW3_1
		'
		resources.ApplyResources(Me.lblW3_1, "lblW3_1")
		Me.lblW3_1.Name = "lblW3_1"
		'
		'lblW3_2
		'
		resources.ApplyResources(Me.lblW3_2, "lblW3_2")
		Me.lblW3_2.Name = "lblW3_2"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.lblWR1)
		Me.GroupBox1.Controls.Add(Me.lblFeature10)
		Me.GroupBox1.Controls.Add(Me.lblWR2)
		Me.GroupBox1.Controls.Add(Me.lblFeature9)
		Me.GroupBox1.Controls.Add(Me.lblWR3)
		Me.GroupBox1.Controls.Add(Me.lblFeature8)
		Me.GroupBox1.Controls.Add(Me.lblWR4)
		Me.GroupBox1.Controls.Add(Me.lblFeature7)
		Me.GroupBox1.Controls.Add(Me.lblWR5)
		Me.GroupBox1.Controls.Add(Me.lblFeature6)
		Me.GroupBox1.Controls.Add(Me.lblWR6)
		Me.GroupBox1.Controls.Add(Me.lblWR7)
		Me.GroupBox1.Controls.Add(Me.lblFeature5)
		Me.GroupBox1.Controls.Add(Me.lblWR8)
		Me.GroupBox1.Controls.Add(Me.lblFeature4)
		Me.GroupBox1.Controls.Add(Me.lblWR9)
		Me.GroupBox1.Controls.Add(Me.lblFeature3)
		Me.GroupBox1.Controls.Add(Me.lblWR10)
		Me.GroupBox1.Controls.Add(Me.lblFeature2)
		Me.GroupBox1.Controls.Add(Me.lblFeature1)
		Me.GroupBox1.Controls.Add(Me.Label11)
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.GrayText
		resources.ApplyResources(Me.GroupBox1, "GroupBox1")
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.TabStop = False
		'
		'lblWR1
		'
		resources.ApplyResources(Me.lblWR1, "lblWR1")
		Me.lblWR1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR1.Name = "lblWR1"
		'
		'lblFeature10
		'
		resources.ApplyResources(Me.lblFeature10, "lblFeature10")
		Me.lblFeature10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature10.Name = "lblFeature10"
		'
		'lblWR2
		'
		resources.ApplyResources(Me.lblWR2, "lblWR2")
		Me.lblWR2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR2.Name = "lblWR2"
		'
		'lblFeature9
		'
		resources.ApplyResources(Me.lblFeature9, "lblFeature9")
		Me.lblFeature9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature9.Name = "lblFeature9"
		'
		'lblWR3
		'
		resources.ApplyResources(Me.lblWR3, "lblWR3")
		Me.lblWR3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR3.Name = "lblWR3"
		'
		'lblFeature8
		'
		resources.ApplyResources(Me.lblFeature8, "lblFeature8")
		Me.lblFeature8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature8.Name = "lblFeature8"
		'
		'lblWR4
		'
		resources.ApplyResources(Me.lblWR4, "lblWR4")
		Me.lblWR4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR4.Name = "lblWR4"
		'
		'lblFeature7
		'
		resources.ApplyResources(Me.lblFeature7, "lblFeature7")
		Me.lblFeature7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature7.Name = "lblFeature7"
		'
		'lblWR5
		'
		resources.ApplyResources(Me.lblWR5, "lblWR5")
		Me.lblWR5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR5.Name = "lblWR5"
		'
		'lblFeature6
		'
		resources.ApplyResources(Me.lblFeature6, "lblFeature6")
		Me.lblFeature6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature6.Name = "lblFeature6"
		'
		'lblWR6
		'
		resources.ApplyResources(Me.lblWR6, "lblWR6")
		Me.lblWR6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR6.Name = "lblWR6"
		'
		'lblWR7
		'
		resources.ApplyResources(Me.lblWR7, "lblWR7")
		Me.lblWR7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR7.Name = "lblWR7"
		'
		'lblFeature5
		'
		resources.ApplyResources(Me.lblFeature5, "lblFeature5")
		Me.lblFeature5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature5.Name = "lblFeature5"
		'
		'lblWR8
		'
		resources.ApplyResources(Me.lblWR8, "lblWR8")
		Me.lblWR8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR8.Name = "lblWR8"
		'
		'lblFeature4
		'
		resources.ApplyResources(Me.lblFeature4, "lblFeature4")
		Me.lblFeature4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature4.Name = "lblFeature4"
		'
		'lblWR9
		'
		resources.ApplyResources(Me.lblWR9, "lblWR9")
		Me.lblWR9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR9.Name = "lblWR9"
		'
		'lblFeature3
		'
		resources.ApplyResources(Me.lblFeature3, "lblFeature3")
		Me.lblFeature3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature3.Name = "lblFeature3"
		'
		'lblWR10
		'
		resources.ApplyResources(Me.lblWR10, "lblWR10")
		Me.lblWR10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWR10.Name = "lblWR10"
		'
		'lblFeature2
		'
		resources.ApplyResources(Me.lblFeature2, "lblFeature2")
		Me.lblFeature2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature2.Name = "lblFeature2"
		'
		'lblFeature1
		'
		resources.ApplyResources(Me.lblFeature1, "lblFeature1")
		Me.lblFeature1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeature1.Name = "lblFeature1"
		'
		'Label11
		'
		resources.ApplyResources(Me.Label11, "Label11")
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Name = "Label11"
		'
		'lblW4_1
		'
		resources.ApplyResources(Me.lblW4_1, "lblW4_1")
		Me.lblW4_1.Name = "lblW4_1"
		'
		'lblW4_2
		'
		resources.ApplyResources(Me.lblW4_2, "lblW4_2")
		Me.lblW4_2.Name = "lblW4_2"
		'
		'lblW4_3
		'
		resources.ApplyResources(Me.lblW4_3, "lblW4_3")
		Me.lblW4_3.Name = "lblW4_3"
		'
		'lblW5_1
		'
		resources.ApplyResources(Me.lblW5_1, "lblW5_1")
		Me.lblW5_1.Name = "lblW5_1"
		'
		'lblW5_2
		'
		resources.ApplyResources(Me.lblW5_2, "lblW5_2")
		Me.lblW5_2.Name = "lblW5_2"
		'
		'lblW5_3
		'
		resources.ApplyResources(Me.lblW5_3, "lblW5_3")
		Me.lblW5_3.Name = "lblW5_3"
		'
		'lblW5_4
		'
		resources.ApplyResources(Me.lblW5_4, "lblW5_4")
		Me.lblW5_4.Name = "lblW5_4"
		'
		'lblW6_1
		'
		resources.ApplyResources(Me.lblW6_1, "lblW6_1")
		Me.lblW6_1.Name = "lblW6_1"
		'
		'lblW6_2
		'
		resources.ApplyResources(Me.lblW6_2, "lblW6_2")
		Me.lblW6_2.Name = "lblW6_2"
		'
		'lblW6_3
		'
		resources.ApplyResources(Me.lblW6_3, "lblW6_3")
		Me.lblW6_3.Name = "lblW6_3"
		'
		'lblW6_4
		'
		resources.ApplyResources(Me.lblW6_4, "lblW6_4")
		Me.lblW6_4.Name = "lblW6_4"
		'
		'lblW6_5
		'
		resources.ApplyResources(Me.lblW6_5, "lblW6_5")
		Me.lblW6_5.Name = "lblW6_5"
		'
		'lblW7_1
		'
		resources.ApplyResources(Me.lblW7_1, "lblW7_1")
		Me.lblW7_1.Name = "lblW7_1"
		'
		'lblW7_2
		'
		resources.ApplyResources(Me.lblW7_2, "lblW7_2")
		Me.lblW7_2.Name = "lblW7_2"
		'
		'lblW7_3
		'
		resources.ApplyResources(Me.lblW7_3, "lblW7_3")
		Me.lblW7_3.Name = "lblW7_3"
		'
		'lblW7_4
		'
		resources.ApplyResources(Me.lblW7_4, "lblW7_4")
		Me.lblW7_4.Name = "lblW7_4"
		'
		'lblW7_5
		'
		resources.ApplyResources(Me.lblW7_5, "lblW7_5")
		Me.lblW7_5.Name = "lblW7_5"
		'
		'lblW7_6
		'
		resources.ApplyResources(Me.lblW7_6, "lblW7_6")
		Me.lblW7_6.Name = "lblW7_6"
		'
		'lblW8_1
		'
		resources.ApplyResources(Me.lblW8_1, "lblW8_1")
		Me.lblW8_1.Name = "lblW8_1"
		'
		'lblW8_2
		'
		resources.ApplyResources(Me.lblW8_2, "lblW8_2")
		Me.lblW8_2.Name = "lblW8_2"
		'
		'lblW8_3
		'
		resources.ApplyResources(Me.lblW8_3, "lblW8_3")
		Me.lblW8_3.Name = "lblW8_3"
		'
		'lblW8_4
		'
		resources.ApplyResources(Me.lblW8_4, "lblW8_4")
		Me.lblW8_4.Name = "lblW8_4"
		'
		'lblW8_5
		'
		resources.ApplyResources(Me.lblW8_5, "lblW8_5")
		Me.lblW8_5.Name = "lblW8_5"
		'
		'lblW8_6
		'
		resources.ApplyResources(Me.lblW8_6, "lblW8_6")
		Me.lblW8_6.Name = "lblW8_6"
		'
		'lblW8_7
		'
		resources.ApplyResources(Me.lblW8_7, "lblW8_7")
		Me.lblW8_7.Name = "lblW8_7"
		'
		'lblW9_1
		'
		resources.ApplyResources(Me.lblW9_1, "lblW9_1")
		Me.lblW9_1.Name = "lblW9_1"
		'
		'lblW9_2
		'
		resources.ApplyResources(Me.lblW9_2, "lblW9_2")
		Me.lblW9_2.Name = "lblW9_2"
		'
		'lblW9_3
		'
		resources.ApplyResources(Me.lblW9_3, "lblW9_3")
		Me.lblW9_3.Name = "lblW9_3"
		'
		'lblW9_4
		'
		resources.ApplyResources(Me.lblW9_4, "lblW9_4")
		Me.lblW9_4.Name = "lblW9_4"
		'
		'lblW9_5
		'
		resources.ApplyResources(Me.lblW9_5, "lblW9_5")
		Me.lblW9_5.Name = "lblW9_5"
		'
		'lblW9_6
		'
		resources.ApplyResources(Me.lblW9_6, "lblW9_6")
		Me.lblW9_6.Name = "lblW9_6"
		'
		'lblW9_7
		'
		resources.ApplyResources(Me.lblW9_7, "lblW9_7")
		Me.lblW9_7.Name = "lblW9_7"
		'
		'lblW9_8
		'
		resources.ApplyResources(Me.lblW9_8, "lblW9_8")
		Me.lblW9_8.Name = "lblW9_8"
		'
		'lblW10_1
		'
		resources.ApplyResources(Me.lblW10_1, "lblW10_1")
		Me.lblW10_1.Name = "lblW10_1"
		'
		'lblW10_2
		'
		resources.ApplyResources(Me.lblW10_2, "lblW10_2")
		Me.lblW10_2.Name = "lblW10_2"
		'
		'lblW10_3
		'
		resources.ApplyResources(Me.lblW10_3, "lblW10_3")
		Me.lblW10_3.Name = "lblW10_3"
		'
		'lblW10_4
		'
		resources.ApplyResources(Me.lblW10_4, "lblW10_4")
		Me.lblW10_4.Name = "lblW10_4"
		'
		'lblW10_5
		'
		resources.ApplyResources(Me.lblW10_5, "lblW10_5")
		Me.lblW10_5.Name = "lblW10_5"
		'
		'lblW10_6
		'
		resources.ApplyResources(Me.lblW10_6, "lblW10_6")
		Me.lblW10_6.Name = "lblW10_6"
		'
		'lblW10_7
		'
		resources.ApplyResources(Me.lblW10_7, "lblW10_7")
		Me.lblW10_7.Name = "lblW10_7"
		'
		'lblW10_8
		'
		resources.ApplyResources(Me.lblW10_8, "lblW10_8")
		Me.lblW10_8.Name = "lblW10_8"
		'
		'lblW10_9
		'
		resources.ApplyResources(Me.lblW10_9, "lblW10_9")
		Me.lblW10_9.Name = "lblW10_9"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.lblRank1)
		Me.GroupBox2.Controls.Add(Me.lblRank2)
		Me.GroupBox2.Controls.Add(Me.lblRank3)
		Me.GroupBox2.Controls.Add(Me.lblRank4)
		Me.GroupBox2.Controls.Add(Me.lblRank5)
		Me.GroupBox2.Controls.Add(Me.lblRank6)
		Me.GroupBox2.Controls.Add(Me.lblRank7)
		Me.GroupBox2.Controls.Add(Me.lblRank8)
		Me.GroupBox2.Controls.Add(Me.lblRank9)
		Me.GroupBox2.Controls.Add(Me.lblRank10)
		Me.GroupBox2.Controls.Add(Me.Label12)
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.GrayText
		resources.ApplyResources(Me.GroupBox2, "GroupBox2")
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.TabStop = False
		'
		'lblRank1
		'
		resources.ApplyResources(Me.lblRank1, "lblRank1")
		Me.lblRank1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank1.Name = "lblRank1"
		'
		'lblRank2
		'
		resources.ApplyResources(Me.lblRank2, "lblRank2")
		Me.lblRank2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank2.Name = "lblRank2"
		'
		'lblRank3
		'
		resources.ApplyResources(Me.lblRank3, "lblRank3")
		Me.lblRank3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank3.Name = "lblRank3"
		'
		'lblRank4
		'
		resources.ApplyResources(Me.lblRank4, "lblRank4")
		Me.lblRank4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank4.Name = "lblRank4"
		'
		'lblRank5
		'
		resources.ApplyResources(Me.lblRank5, "lblRank5")
		Me.lblRank5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank5.Name = "lblRank5"
		'
		'lblRank6
		'
		resources.ApplyResources(Me.lblRank6, "lblRank6")
		Me.lblRank6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank6.Name = "lblRank6"
		'
		'lblRank7
		'
		resources.ApplyResources(Me.lblRank7, "lblRank7")
		Me.lblRank7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank7.Name = "lblRank7"
		'
		'lblRank8
		'
		resources.ApplyResources(Me.lblRank8, "lblRank8")
		Me.lblRank8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank8.Name = "lblRank8"
		'
		'lblRank9
		'
		resources.ApplyResources(Me.lblRank9, "lblRank9")
		Me.lblRank9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank9.Name = "lblRank9"
		'
		'lblRank10
		'
		resources.ApplyResources(Me.lblRank10, "lblRank10")
		Me.lblRank10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRank10.Name = "lblRank10"
		'
		'Label12
		'
		resources.ApplyResources(Me.Label12, "Label12")
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Name = "Label12"
		'
		'lblFeat1
		'
		resources.ApplyResources(Me.lblFeat1, "lblFeat1")
		Me.lblFeat1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat1.Name = "lblFeat1"
		'
		'lblFeat2
		'
		resources.ApplyResources(Me.lblFeat2, "lblFeat2")
		Me.lblFeat2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat2.Name = "lblFeat2"
		'
		'lblFeat3
		'
		resources.ApplyResources(Me.lblFeat3, "lblFeat3")
		Me.lblFeat3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat3.Name = "lblFeat3"
		'
		'lblFeat4
		'
		resources.ApplyResources(Me.lblFeat4, "lblFeat4")
		Me.lblFeat4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat4.Name = "lblFeat4"
		'
		'lblFeat5
		'
		resources.ApplyResources(Me.lblFeat5, "lblFeat5")
		Me.lblFeat5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat5.Name = "lblFeat5"
		'
		'lblFeat6
		'
		resources.ApplyResources(Me.lblFeat6, "lblFeat6")
		Me.lblFeat6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat6.Name = "lblFeat6"
		'
		'lblFeat7
		'
		resources.ApplyResources(Me.lblFeat7, "lblFeat7")
		Me.lblFeat7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat7.Name = "lblFeat7"
		'
		'lblFeat8
		'
		resources.ApplyResources(Me.lblFeat8, "lblFeat8")
		Me.lblFeat8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat8.Name = "lblFeat8"
		'
		'lblFeat9
		'
		resources.ApplyResources(Me.lblFeat9, "lblFeat9")
		Me.lblFeat9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat9.Name = "lblFeat9"
		'
		'lblFeat10
		'
		resources.ApplyResources(Me.lblFeat10, "lblFeat10")
		Me.lblFeat10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFeat10.Name = "lblFeat10"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.lblConsistencyCheck2)
		Me.GroupBox3.Controls.Add(Me.Label14)
		Me.GroupBox3.Controls.Add(Me.lblConsistencyCheck)
		Me.GroupBox3.Controls.Add(Me.lblConsistencyRatio)
		Me.GroupBox3.Controls.Add(Me.Label13)
		Me.GroupBox3.ForeColor = System.Drawing.SystemColors.GrayText
		resources.ApplyResources(Me.GroupBox3, "GroupBox3")
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.TabStop = False
		'
		'lblConsistencyCheck2
		'
		resources.ApplyResources(Me.lblConsistencyCheck2, "lblConsistencyCheck2")
		Me.lblConsistencyCheck2.ForeColor = System.Drawing.Color.Red
		Me.lblConsistencyCheck2.Name = "lblConsistencyCheck2"
		'
		'Label14
		'
		resources.ApplyResources(Me.Label14, "Label14")
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Name = "Label14"
		'
		'lblConsistencyCheck
		'
		resources.ApplyResources(Me.lblConsistencyCheck, "lblConsistencyCheck")
		Me.lblConsistencyCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConsistencyCheck.Name = "lblConsistencyCheck"
		'
		'lblConsistencyRatio
		'
		resources.ApplyResources(Me.lblConsistencyRatio, "lblConsistencyRatio")
		Me.lblConsistencyRatio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConsistencyRatio.Name = "lblConsistencyRatio"
		'
		'Label13
		'
		resources.ApplyResources(Me.Label13, "Label13")
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Name = "Label13"
		'
		'btnCalculate
		'
		Me.btnCalculate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		resources.ApplyResources(Me.btnCalculate, "btnCalculate")
		Me.btnCalculate.Name = "btnCalculate"
		Me.btnCalculate.UseVisualStyleBackColor = True
		'
		'lbl1
		'
		resources.ApplyResources(Me.lbl1, "lbl1")
		Me.lbl1.Name = "lbl1"
		'
		'lbl2
		'
		resources.ApplyResources(Me.lbl2, "lbl2")
		Me.lbl2.Name = "lbl2"
		'
		'lbl3
		'
		resources.ApplyResources(Me.lbl3, "lbl3")
		Me.lbl3.Name = "lbl3"
		'
		'lbl4
		'
		resources.ApplyResources(Me.lbl4, "lbl4")
		Me.lbl4.Name = "lbl4"
		'
		'lbl5
		'
		resources.ApplyResources(Me.lbl5, "lbl5")
		Me.lbl5.Name = "lbl5"
		'
		'lbl6
		'
		resources.ApplyResources(Me.lbl6, "lbl6")
		Me.lbl6.Name = "lbl6"
		'
		'lbl7
		'
		resources.ApplyResources(Me.lbl7, "lbl7")
		Me.lbl7.Name = "lbl7"
		'
		'lbl8
		'
		resources.ApplyResources(Me.lbl8, "lbl8")
		Me.lbl8.Name = "lbl8"
		'
		'lbl9
		'
		resources.ApplyResources(Me.lbl9, "lbl9")
		Me.lbl9.Name = "lbl9"
		'
		'lbl10
		'
		resources.ApplyResources(Me.lbl10, "lbl10")
		Me.lbl10.Name = "lbl10"
		'
		'lblFlagga
		'
		resources.ApplyResources(Me.lblFlagga, "lblFlagga")
		Me.lblFlagga.ForeColor = System.Drawing.Color.Red
		Me.lblFlagga.Name = "lblFlagga"
		'
		'GroupBoxFlagga
		'
		Me.GroupBoxFlagga.Controls.Add(Me.lblFlagga)
		Me.GroupBoxFlagga.ForeColor = System.Drawing.SystemColors.Control
		resources.ApplyResources(Me.GroupBoxFlagga, "GroupBoxFlagga")
		Me.GroupBoxFlagga.Name = "GroupBoxFlagga"
		Me.GroupBoxFlagga.TabStop = False
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AnalysisToolStripMenuItem, Me.HelpToolStripMenuItem})
		resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
		Me.MenuStrip1.Name = "MenuStrip1"
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileOpen, Me.ToolStripSeparator1, Me.mnuFileExport, Me.mnuSave, Me.mnuFileSaveAs, Me.ToolStripSeparator2, Me.mnuFilePrint})
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
		'
		'mnuFileOpen
		'
		Me.mnuFileOpen.Name = "mnuFileOpen"
		resources.ApplyResources(Me.mnuFileOpen, "mnuFileOpen")
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
		'
		'mnuFileExport
		'
		Me.mnuFileExport.Name = "mnuFileExport"
		resources.ApplyResources(Me.mnuFileExport, "mnuFileExport")
		'
		'mnuSave
		'
		Me.mnuSave.Name = "mnuSave"
		resources.ApplyResources(Me.mnuSave, "mnuSave")
		'
		'mnuFileSaveAs
		'
		Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
		resources.ApplyResources(Me.mnuFileSaveAs, "mnuFileSaveAs")
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
		'
		'mnuFilePrint
		'
		Me.mnuFilePrint.Name = "mnuFilePrint"
		resources.ApplyResources(Me.mnuFilePrint, "mnuFilePrint")
		'
		'AnalysisToolStripMenuItem
		'
		Me.AnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAnalysisClearForm, Me.mnuAnalysisCalculateWeights})
		Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
		resources.ApplyResources(Me.AnalysisToolStripMenuItem, "AnalysisToolStripMenuItem")
		'
		'mnuAnalysisClearForm
		'
		Me.mnuAnalysisClearForm.Name = "mnuAnalysisClearForm"
		resources.ApplyResources(Me.mnuAnalysisClearForm, "mnuAnalysisClearForm")
		'
		'mnuAnalysisCalculateWeights
		'
		Me.mnuAnalysisCalculateWeights.Name = "mnuAnalysisCalculateWeights"
		resources.ApplyResources(Me.mnuAnalysisCalculateWeights, "mnuAnalysisCalculateWeights")
		'
		'HelpToolStripMenuItem
		'
		Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAHPHelp, Me.mnuHelpWeightDiagram, Me.mnuHelpAboutAHP})
		Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
		resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
		'
		'mnuAHPHelp
		'
		Me.mnuAHPHelp.Name = "mnuAHPHelp"
		resources.ApplyResources(Me.mnuAHPHelp, "mnuAHPHelp")
		'
		'mnuHelpWeightDiagram
		'
		Me.mnuHelpWeightDiagram.Name = "mnuHelpWeightDiagram"
		resources.ApplyResources(Me.mnuHelpWeightDiagram, "mnuHelpWeightDiagram")
		'
		'mnuHelpAboutAHP
		'
		Me.mnuHelpAboutAHP.Name = "mnuHelpAboutAHP"
		resources.ApplyResources(Me.mnuHelpAboutAHP, "mnuHelpAboutAHP")
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'PrintDialog1
		'
		Me.PrintDialog1.Tag = "FindWindow"
		Me.PrintDialog1.UseEXDialog = True
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.Name = "Label2"
		'
		'Form_AHP
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.GroupBoxFlagga)
		Me.Controls.Add(Me.lbl10)
		Me.Controls.Add(Me.lbl9)
		Me.Controls.Add(Me.lbl8)
		Me.Controls.Add(Me.lbl7)
		Me.Controls.Add(Me.lbl6)
		Me.Controls.Add(Me.lbl5)
		Me.Controls.Add(Me.lbl4)
		Me.Controls.Add(Me.lbl3)
		Me.Controls.Add(Me.lbl2)
		Me.Controls.Add(Me.lbl1)
		Me.Controls.Add(Me.btnCalculate)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.lblFeat1)
		Me.Controls.Add(Me.lblFeat2)
		Me.Controls.Add(Me.lblFeat3)
		Me.Controls.Add(Me.lblFeat4)
		Me.Controls.Add(Me.lblFeat5)
		Me.Controls.Add(Me.lblFeat6)
		Me.Controls.Add(Me.lblFeat7)
		Me.Controls.Add(Me.lblFeat8)
		Me.Controls.Add(Me.lblFeat9)
		Me.Controls.Add(Me.lblFeat10)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.lblW10_9)
		Me.Controls.Add(Me.lblW10_8)
		Me.Controls.Add(Me.lblW10_7)
		Me.Controls.Add(Me.lblW10_6)
		Me.Controls.Add(Me.lblW10_5)
		Me.Controls.Add(Me.lblW10_4)
		Me.Controls.Add(Me.lblW10_3)
		Me.Controls.Add(Me.lblW10_2)
		Me.Controls.Add(Me.lblW10_1)
		Me.Controls.Add(Me.lblW9_8)
		Me.Controls.Add(Me.lblW9_7)
		Me.Controls.Add(Me.lblW9_6)
		Me.Controls.Add(Me.lblW9_5)
		Me.Controls.Add(Me.lblW9_4)
		Me.Controls.Add(Me.lblW9_3)
		Me.Controls.Add(Me.lblW9_2)
		Me.Controls.Add(Me.lblW9_1)
		Me.Controls.Add(Me.lblW8_7)
		Me.Controls.Add(Me.lblW8_6)
		Me.Controls.Add(Me.lblW8_5)
		Me.Controls.Add(Me.lblW8_4)
		Me.Controls.Add(Me.lblW8_3)
		Me.Controls.Add(Me.lblW8_2)
		Me.Controls.Add(Me.lblW8_1)
		Me.Controls.Add(Me.lblW7_6)
		Me.Controls.Add(Me.lblW7_5)
		Me.Controls.Add(Me.lblW7_4)
		Me.Controls.Add(Me.lblW7_3)
		Me.Controls.Add(Me.lblW7_2)
		Me.Controls.Add(Me.lblW7_1)
		Me.Controls.Add(Me.lblW6_5)
		Me.Controls.Add(Me.lblW6_4)
		Me.Controls.Add(Me.lblW6_3)
		Me.Controls.Add(Me.lblW6_2)
		Me.Controls.Add(Me.lblW6_1)
		Me.Controls.Add(Me.lblW5_4)
		Me.Controls.Add(Me.lblW5_3)
		Me.Controls.Add(Me.lblW5_2)
		Me.Controls.Add(Me.lblW5_1)
		Me.Controls.Add(Me.lblW4_3)
		Me.Controls.Add(Me.lblW4_2)
		Me.Controls.Add(Me.lblW4_1)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.lblW3_2)
		Me.Controls.Add(Me.lblW3_1)
		Me.Controls.Add(Me.lblW2_1)
		Me.Controls.Add(Me.lbldiag10)
		Me.Controls.Add(Me.lbldiag9)
		Me.Controls.Add(Me.lbldiag8)
		Me.Controls.Add(Me.lbldiag7)
		Me.Controls.Add(Me.lbldiag6)
		Me.Controls.Add(Me.lbldiag5)
		Me.Controls.Add(Me.lbldiag4)
		Me.Controls.Add(Me.lbldiag3)
		Me.Controls.Add(Me.lbldiag2)
		Me.Controls.Add(Me.lbldiag1)
		Me.Controls.Add(Me.txtW9_10)
		Me.Controls.Add(Me.txtW8_10)
		Me.Controls.Add(Me.txtW7_10)
		Me.Controls.Add(Me.txtW6_10)
		Me.Controls.Add(Me.txtW5_10)
		Me.Controls.Add(Me.txtW4_10)
		Me.Controls.Add(Me.txtW3_10)
		Me.Controls.Add(Me.txtW2_10)
		Me.Controls.Add(Me.txtW1_10)
		Me.Controls.Add(Me.txtW8_9)
		Me.Controls.Add(Me.txtW7_9)
		Me.Controls.Add(Me.txtW6_9)
		Me.Controls.Add(Me.txtW5_9)
		Me.Controls.Add(Me.txtW4_9)
		Me.Controls.Add(Me.txtW3_9)
		Me.Controls.Add(Me.txtW2_9)
		Me.Controls.Add(Me.txtW1_9)
		Me.Controls.Add(Me.txtW7_8)
		Me.Controls.Add(Me.txtW6_8)
		Me.Controls.Add(Me.txtW5_8)
		Me.Controls.Add(Me.txtW4_8)
		Me.Controls.Add(Me.txtW3_8)
		Me.Controls.Add(Me.txtW2_8)
		Me.Controls.Add(Me.txtW1_8)
		Me.Controls.Add(Me.txtW6_7)
		Me.Controls.Add(Me.txtW5_7)
		Me.Controls.Add(Me.txtW4_7)
		Me.Controls.Add(Me.txtW3_7)
		Me.Controls.Add(Me.txtW2_7)
		Me.Controls.Add(Me.txtW1_7)
		Me.Controls.Add(Me.txtW5_6)
		Me.Controls.Add(Me.txtW4_6)
		Me.Controls.Add(Me.txtW3_6)
		Me.Controls.Add(Me.txtW2_6)
		Me.Controls.Add(Me.txtW1_6)
		Me.Controls.Add(Me.txtW4_5)
		Me.Controls.Add(Me.txtW3_5)
		Me.Controls.Add(Me.txtW2_5)
		Me.Controls.Add(Me.txtW1_5)
		Me.Controls.Add(Me.txtW3_4)
		Me.Controls.Add(Me.txtW2_4)
		Me.Controls.Add(Me.txtW1_4)
		Me.Controls.Add(Me.txtW2_3)
		Me.Controls.Add(Me.txtW1_3)
		Me.Controls.Add(Me.txtW1_2)
		Me.Controls.Add(Me.txtFeature10)
		Me.Controls.Add(Me.txtFeature9)
		Me.Controls.Add(Me.txtFeature8)
		Me.Controls.Add(Me.txtFeature7)
		Me.Controls.Add(Me.txtFeature6)
		Me.Controls.Add(Me.txtFeature5)
		Me.Controls.Add(Me.txtFeature4)
		Me.Controls.Add(Me.txtFeature3)
		Me.Controls.Add(Me.txtFeature2)
		Me.Controls.Add(Me.txtFeature1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.Name = "Form_AHP"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBoxFlagga.ResumeLayout(False)
		Me.GroupBoxFlagga.PerformLayout()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

#End Region

End Class
