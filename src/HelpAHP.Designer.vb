<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpAHP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpAHP))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lblMenu4 = New System.Windows.Forms.Label
        Me.lblMenu3 = New System.Windows.Forms.Label
        Me.lblMenu2 = New System.Windows.Forms.Label
        Me.lblMenu1 = New System.Windows.Forms.Label
        Me.lblMenu0 = New System.Windows.Forms.Label
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.lbl45 = New System.Windows.Forms.Label
        Me.lbl44 = New System.Windows.Forms.Label
        Me.lbl43 = New System.Windows.Forms.Label
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.lbl37 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.lbl33 = New System.Windows.Forms.Label
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.lbl34 = New System.Windows.Forms.Label
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.lbl36 = New System.Windows.Forms.Label
        Me.lbl35 = New System.Windows.Forms.Label
        Me.lbl41 = New System.Windows.Forms.Label
        Me.lbl42 = New System.Windows.Forms.Label
        Me.lbl32 = New System.Windows.Forms.Label
        Me.lbl31 = New System.Windows.Forms.Label
        Me.lbl22 = New System.Windows.Forms.Label
        Me.lbl21 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMenu4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMenu3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMenu2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMenu1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblMenu0)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox41)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox31)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl41)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl42)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl32)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl31)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl22)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl21)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl11)
        Me.SplitContainer1.Size = New System.Drawing.Size(739, 611)
        Me.SplitContainer1.SplitterDistance = 164
        Me.SplitContainer1.TabIndex = 0
        '
        'lblMenu4
        '
        Me.lblMenu4.AutoSize = True
        Me.lblMenu4.Location = New System.Drawing.Point(11, 92)
        Me.lblMenu4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblMenu4.Name = "lblMenu4"
        Me.lblMenu4.Size = New System.Drawing.Size(146, 13)
        Me.lblMenu4.TabIndex = 4
        Me.lblMenu4.Text = "AHP in MCA - A GIS Example"
        '
        'lblMenu3
        '
        Me.lblMenu3.AutoSize = True
        Me.lblMenu3.Location = New System.Drawing.Point(11, 74)
        Me.lblMenu3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblMenu3.Name = "lblMenu3"
        Me.lblMenu3.Size = New System.Drawing.Size(99, 13)
        Me.lblMenu3.TabIndex = 3
        Me.lblMenu3.Text = "AHP - Step by Step"
        '
        'lblMenu2
        '
        Me.lblMenu2.AutoSize = True
        Me.lblMenu2.Location = New System.Drawing.Point(11, 56)
        Me.lblMenu2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblMenu2.Name = "lblMenu2"
        Me.lblMenu2.Size = New System.Drawing.Size(65, 13)
        Me.lblMenu2.TabIndex = 2
        Me.lblMenu2.Text = "AHP Theory"
        '
        'lblMenu1
        '
        Me.lblMenu1.AutoSize = True
        Me.lblMenu1.Location = New System.Drawing.Point(11, 38)
        Me.lblMenu1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblMenu1.Name = "lblMenu1"
        Me.lblMenu1.Size = New System.Drawing.Size(44, 13)
        Me.lblMenu1.TabIndex = 1
        Me.lblMenu1.Text = "General"
        '
        'lblMenu0
        '
        Me.lblMenu0.AutoSize = True
        Me.lblMenu0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu0.Location = New System.Drawing.Point(11, 12)
        Me.lblMenu0.Name = "lblMenu0"
        Me.lblMenu0.Size = New System.Drawing.Size(93, 16)
        Me.lblMenu0.TabIndex = 0
        Me.lblMenu0.Text = "Help Topics"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.lbl45)
        Me.GroupBox41.Controls.Add(Me.lbl44)
        Me.GroupBox41.Controls.Add(Me.lbl43)
        Me.GroupBox41.Controls.Add(Me.PictureBox43)
        Me.GroupBox41.Controls.Add(Me.PictureBox42)
        Me.GroupBox41.Controls.Add(Me.PictureBox41)
        Me.GroupBox41.Location = New System.Drawing.Point(380, 38)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(171, 547)
        Me.GroupBox41.TabIndex = 26
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Visible = False
        '
        'lbl45
        '
        Me.lbl45.AutoSize = True
        Me.lbl45.Location = New System.Drawing.Point(8, 526)
        Me.lbl45.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(33, 13)
        Me.lbl45.TabIndex = 22
        Me.lbl45.Text = "Fig. 3"
        Me.lbl45.Visible = False
        '
        'lbl44
        '
        Me.lbl44.AutoSize = True
        Me.lbl44.Location = New System.Drawing.Point(8, 347)
        Me.lbl44.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(33, 13)
        Me.lbl44.TabIndex = 21
        Me.lbl44.Text = "Fig. 2"
        Me.lbl44.Visible = False
        '
        'lbl43
        '
        Me.lbl43.AutoSize = True
        Me.lbl43.Location = New System.Drawing.Point(8, 169)
        Me.lbl43.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(33, 13)
        Me.lbl43.TabIndex = 20
        Me.lbl43.Text = "Fig. 1"
        Me.lbl43.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(11, 373)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox43.TabIndex = 19
        Me.PictureBox43.TabStop = False
        Me.PictureBox43.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(11, 194)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox42.TabIndex = 18
        Me.PictureBox42.TabStop = False
        Me.PictureBox42.Visible = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(11, 16)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox41.TabIndex = 17
        Me.PictureBox41.TabStop = False
        Me.PictureBox41.Visible = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.lbl37)
        Me.GroupBox31.Controls.Add(Me.PictureBox34)
        Me.GroupBox31.Controls.Add(Me.PictureBox33)
        Me.GroupBox31.Controls.Add(Me.PictureBox31)
        Me.GroupBox31.Controls.Add(Me.lbl33)
        Me.GroupBox31.Controls.Add(Me.PictureBox32)
        Me.GroupBox31.Controls.Add(Me.lbl34)
        Me.GroupBox31.Controls.Add(Me.PictureBox35)
        Me.GroupBox31.Controls.Add(Me.lbl36)
        Me.GroupBox31.Controls.Add(Me.lbl35)
        Me.GroupBox31.Location = New System.Drawing.Point(308, 38)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(243, 559)
        Me.GroupBox31.TabIndex = 23
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Visible = False
        '
        'lbl37
        '
        Me.lbl37.AutoSize = True
        Me.lbl37.Location = New System.Drawing.Point(6, 534)
        Me.lbl37.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(33, 13)
        Me.lbl37.TabIndex = 17
        Me.lbl37.Text = "Fig. 5"
        Me.lbl37.Visible = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(9, 383)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(224, 78)
        Me.PictureBox34.TabIndex = 16
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(9, 276)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(224, 78)
        Me.PictureBox33.TabIndex = 15
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(152, 87)
        Me.PictureBox31.TabIndex = 6
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'lbl33
        '
        Me.lbl33.AutoSize = True
        Me.lbl33.Location = New System.Drawing.Point(6, 108)
        Me.lbl33.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(33, 13)
        Me.lbl33.TabIndex = 10
        Me.lbl33.Text = "Fig. 1"
        Me.lbl33.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(9, 134)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(179, 114)
        Me.PictureBox32.TabIndex = 14
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Visible = False
        '
        'lbl34
        '
        Me.lbl34.AutoSize = True
        Me.lbl34.Location = New System.Drawing.Point(6, 251)
        Me.lbl34.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(33, 13)
        Me.lbl34.TabIndex = 11
        Me.lbl34.Text = "Fig. 2"
        Me.lbl34.Visible = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(9, 490)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(175, 41)
        Me.PictureBox35.TabIndex = 9
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Visible = False
        '
        'lbl36
        '
        Me.lbl36.AutoSize = True
        Me.lbl36.Location = New System.Drawing.Point(6, 464)
        Me.lbl36.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(33, 13)
        Me.lbl36.TabIndex = 13
        Me.lbl36.Text = "Fig. 4"
        Me.lbl36.Visible = False
        '
        'lbl35
        '
        Me.lbl35.AutoSize = True
        Me.lbl35.Location = New System.Drawing.Point(6, 357)
        Me.lbl35.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(33, 13)
        Me.lbl35.TabIndex = 12
        Me.lbl35.Text = "Fig. 3"
        Me.lbl35.Visible = False
        '
        'lbl41
        '
        Me.lbl41.AutoSize = True
        Me.lbl41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41.Location = New System.Drawing.Point(3, 12)
        Me.lbl41.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(41, 16)
        Me.lbl41.TabIndex = 16
        Me.lbl41.Text = "lbl41"
        Me.lbl41.Visible = False
        '
        'lbl42
        '
        Me.lbl42.AutoSize = True
        Me.lbl42.Location = New System.Drawing.Point(3, 38)
        Me.lbl42.MaximumSize = New System.Drawing.Size(370, 0)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(29, 13)
        Me.lbl42.TabIndex = 15
        Me.lbl42.Text = "lbl42"
        Me.lbl42.Visible = False
        '
        'lbl32
        '
        Me.lbl32.AutoSize = True
        Me.lbl32.Location = New System.Drawing.Point(3, 38)
        Me.lbl32.MaximumSize = New System.Drawing.Size(300, 0)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(29, 13)
        Me.lbl32.TabIndex = 5
        Me.lbl32.Text = "lbl32"
        Me.lbl32.Visible = False
        '
        'lbl31
        '
        Me.lbl31.AutoSize = True
        Me.lbl31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31.Location = New System.Drawing.Point(3, 12)
        Me.lbl31.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(41, 16)
        Me.lbl31.TabIndex = 4
        Me.lbl31.Text = "lbl31"
        Me.lbl31.Visible = False
        '
        'lbl22
        '
        Me.lbl22.AutoSize = True
        Me.lbl22.Location = New System.Drawing.Point(3, 38)
        Me.lbl22.MaximumSize = New System.Drawing.Size(560, 0)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(29, 13)
        Me.lbl22.TabIndex = 3
        Me.lbl22.Text = "lbl22"
        Me.lbl22.Visible = False
        '
        'lbl21
        '
        Me.lbl21.AutoSize = True
        Me.lbl21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.Location = New System.Drawing.Point(3, 12)
        Me.lbl21.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(41, 16)
        Me.lbl21.TabIndex = 2
        Me.lbl21.Text = "lbl21"
        Me.lbl21.Visible = False
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Location = New System.Drawing.Point(3, 38)
        Me.lbl12.MaximumSize = New System.Drawing.Size(560, 0)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(29, 13)
        Me.lbl12.TabIndex = 1
        Me.lbl12.Text = "lbl12"
        Me.lbl12.Visible = False
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(3, 12)
        Me.lbl11.MaximumSize = New System.Drawing.Size(500, 0)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(41, 16)
        Me.lbl11.TabIndex = 0
        Me.lbl11.Text = "lbl11"
        Me.lbl11.Visible = False
        '
        'HelpAHP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(739, 611)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HelpAHP"
        Me.Text = " AHP Help"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblMenu2 As System.Windows.Forms.Label
    Friend WithEvents lblMenu1 As System.Windows.Forms.Label
    Friend WithEvents lblMenu0 As System.Windows.Forms.Label
    Friend WithEvents lblMenu4 As System.Windows.Forms.Label
    Friend WithEvents lblMenu3 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
End Class
