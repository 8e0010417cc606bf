Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
	Inherits System.Windows.Forms.Form
	
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdGuess As System.Windows.Forms.Button
    Public WithEvents Cmdplay As System.Windows.Forms.Button
    Public WithEvents Txtguess As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_10 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_9 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_7 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_6 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_4 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Txt1_1 As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Lblwrong As System.Windows.Forms.Label
	Public WithEvents Txt1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents play As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents quit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents file As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents help As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdGuess = New System.Windows.Forms.Button
        Me.Cmdplay = New System.Windows.Forms.Button
        Me.Txtguess = New System.Windows.Forms.TextBox
        Me._Txt1_10 = New System.Windows.Forms.TextBox
        Me._Txt1_9 = New System.Windows.Forms.TextBox
        Me._Txt1_8 = New System.Windows.Forms.TextBox
        Me._Txt1_7 = New System.Windows.Forms.TextBox
        Me._Txt1_6 = New System.Windows.Forms.TextBox
        Me._Txt1_5 = New System.Windows.Forms.TextBox
        Me._Txt1_4 = New System.Windows.Forms.TextBox
        Me._Txt1_3 = New System.Windows.Forms.TextBox
        Me._Txt1_2 = New System.Windows.Forms.TextBox
        Me._Txt1_1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lblwrong = New System.Windows.Forms.Label
        Me.Txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.file = New System.Windows.Forms.ToolStripMenuItem
        Me.play = New System.Windows.Forms.ToolStripMenuItem
        Me.quit = New System.Windows.Forms.ToolStripMenuItem
        Me.help = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.Txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdGuess
        '
        Me.cmdGuess.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGuess.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGuess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGuess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGuess.Location = New System.Drawing.Point(312, 136)
        Me.cmdGuess.Name = "cmdGuess"
        Me.cmdGuess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGuess.Size = New System.Drawing.Size(41, 25)
        Me.cmdGuess.TabIndex = 15
        Me.cmdGuess.Text = "guess"
        Me.cmdGuess.UseVisualStyleBackColor = False
        '
        'Cmdplay
        '
        Me.Cmdplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Cmdplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmdplay.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmdplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmdplay.Location = New System.Drawing.Point(184, 24)
        Me.Cmdplay.Name = "Cmdplay"
        Me.Cmdplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmdplay.Size = New System.Drawing.Size(65, 25)
        Me.Cmdplay.TabIndex = 11
        Me.Cmdplay.Text = "&Play game"
        Me.Cmdplay.UseVisualStyleBackColor = False
        '
        'Txtguess
        '
        Me.Txtguess.AcceptsReturn = True
        Me.Txtguess.BackColor = System.Drawing.SystemColors.Window
        Me.Txtguess.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtguess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtguess.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtguess.Location = New System.Drawing.Point(248, 136)
        Me.Txtguess.MaxLength = 0
        Me.Txtguess.Name = "Txtguess"
        Me.Txtguess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtguess.Size = New System.Drawing.Size(33, 20)
        Me.Txtguess.TabIndex = 0
        '
        '_Txt1_10
        '
        Me._Txt1_10.AcceptsReturn = True
        Me._Txt1_10.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_10.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_10, CType(10, Short))
        Me._Txt1_10.Location = New System.Drawing.Point(368, 56)
        Me._Txt1_10.MaxLength = 0
        Me._Txt1_10.Name = "_Txt1_10"
        Me._Txt1_10.ReadOnly = True
        Me._Txt1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_10.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_10.TabIndex = 10
        Me._Txt1_10.Visible = False
        '
        '_Txt1_9
        '
        Me._Txt1_9.AcceptsReturn = True
        Me._Txt1_9.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_9.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_9, CType(9, Short))
        Me._Txt1_9.Location = New System.Drawing.Point(336, 56)
        Me._Txt1_9.MaxLength = 0
        Me._Txt1_9.Name = "_Txt1_9"
        Me._Txt1_9.ReadOnly = True
        Me._Txt1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_9.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_9.TabIndex = 9
        Me._Txt1_9.Visible = False
        '
        '_Txt1_8
        '
        Me._Txt1_8.AcceptsReturn = True
        Me._Txt1_8.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_8.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_8, CType(8, Short))
        Me._Txt1_8.Location = New System.Drawing.Point(304, 56)
        Me._Txt1_8.MaxLength = 0
        Me._Txt1_8.Name = "_Txt1_8"
        Me._Txt1_8.ReadOnly = True
        Me._Txt1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_8.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_8.TabIndex = 8
        Me._Txt1_8.Visible = False
        '
        '_Txt1_7
        '
        Me._Txt1_7.AcceptsReturn = True
        Me._Txt1_7.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_7.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_7, CType(7, Short))
        Me._Txt1_7.Location = New System.Drawing.Point(272, 56)
        Me._Txt1_7.MaxLength = 0
        Me._Txt1_7.Name = "_Txt1_7"
        Me._Txt1_7.ReadOnly = True
        Me._Txt1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_7.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_7.TabIndex = 7
        Me._Txt1_7.Visible = False
        '
        '_Txt1_6
        '
        Me._Txt1_6.AcceptsReturn = True
        Me._Txt1_6.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_6.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_6, CType(6, Short))
        Me._Txt1_6.Location = New System.Drawing.Point(240, 56)
        Me._Txt1_6.MaxLength = 0
        Me._Txt1_6.Name = "_Txt1_6"
        Me._Txt1_6.ReadOnly = True
        Me._Txt1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_6.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_6.TabIndex = 6
        Me._Txt1_6.Visible = False
        '
        '_Txt1_5
        '
        Me._Txt1_5.AcceptsReturn = True
        Me._Txt1_5.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_5, CType(5, Short))
        Me._Txt1_5.Location = New System.Drawing.Point(208, 56)
        Me._Txt1_5.MaxLength = 0
        Me._Txt1_5.Name = "_Txt1_5"
        Me._Txt1_5.ReadOnly = True
        Me._Txt1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_5.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_5.TabIndex = 5
        Me._Txt1_5.Visible = False
        '
        '_Txt1_4
        '
        Me._Txt1_4.AcceptsReturn = True
        Me._Txt1_4.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_4, CType(4, Short))
        Me._Txt1_4.Location = New System.Drawing.Point(176, 56)
        Me._Txt1_4.MaxLength = 0
        Me._Txt1_4.Name = "_Txt1_4"
        Me._Txt1_4.ReadOnly = True
        Me._Txt1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_4.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_4.TabIndex = 4
        Me._Txt1_4.Visible = False
        '
        '_Txt1_3
        '
        Me._Txt1_3.AcceptsReturn = True
        Me._Txt1_3.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_3, CType(3, Short))
        Me._Txt1_3.Location = New System.Drawing.Point(144, 56)
        Me._Txt1_3.MaxLength = 0
        Me._Txt1_3.Name = "_Txt1_3"
        Me._Txt1_3.ReadOnly = True
        Me._Txt1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_3.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_3.TabIndex = 3
        Me._Txt1_3.Visible = False
        '
        '_Txt1_2
        '
        Me._Txt1_2.AcceptsReturn = True
        Me._Txt1_2.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_2, CType(2, Short))
        Me._Txt1_2.Location = New System.Drawing.Point(112, 56)
        Me._Txt1_2.MaxLength = 0
        Me._Txt1_2.Name = "_Txt1_2"
        Me._Txt1_2.ReadOnly = True
        Me._Txt1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_2.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_2.TabIndex = 2
        Me._Txt1_2.Visible = False
        '
        '_Txt1_1
        '
        Me._Txt1_1.AcceptsReturn = True
        Me._Txt1_1.BackColor = System.Drawing.SystemColors.Window
        Me._Txt1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Txt1_1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Txt1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt1.SetIndex(Me._Txt1_1, CType(1, Short))
        Me._Txt1_1.Location = New System.Drawing.Point(80, 56)
        Me._Txt1_1.MaxLength = 0
        Me._Txt1_1.Name = "_Txt1_1"
        Me._Txt1_1.ReadOnly = True
        Me._Txt1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Txt1_1.Size = New System.Drawing.Size(25, 28)
        Me._Txt1_1.TabIndex = 1
        Me._Txt1_1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(208, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 33)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "guess   letter"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(336, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 13
        '
        'Lblwrong
        '
        Me.Lblwrong.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lblwrong.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lblwrong.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lblwrong.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblwrong.ForeColor = System.Drawing.Color.Red
        Me.Lblwrong.Location = New System.Drawing.Point(112, 96)
        Me.Lblwrong.Name = "Lblwrong"
        Me.Lblwrong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lblwrong.Size = New System.Drawing.Size(217, 25)
        Me.Lblwrong.TabIndex = 12
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.file, Me.help})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(459, 24)
        Me.MainMenu1.TabIndex = 16
        '
        'file
        '
        Me.file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.play, Me.quit})
        Me.file.Name = "file"
        Me.file.Size = New System.Drawing.Size(37, 20)
        Me.file.Text = "&File"
        '
        'play
        '
        Me.play.Name = "play"
        Me.play.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.play.Size = New System.Drawing.Size(138, 22)
        Me.play.Text = "play"
        '
        'quit
        '
        Me.quit.Name = "quit"
        Me.quit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.quit.Size = New System.Drawing.Size(138, 22)
        Me.quit.Text = "quit"
        '
        'help
        '
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(44, 20)
        Me.help.Text = "&Help"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(459, 307)
        Me.Controls.Add(Me.cmdGuess)
        Me.Controls.Add(Me.Cmdplay)
        Me.Controls.Add(Me.Txtguess)
        Me.Controls.Add(Me._Txt1_10)
        Me.Controls.Add(Me._Txt1_9)
        Me.Controls.Add(Me._Txt1_8)
        Me.Controls.Add(Me._Txt1_7)
        Me.Controls.Add(Me._Txt1_6)
        Me.Controls.Add(Me._Txt1_5)
        Me.Controls.Add(Me._Txt1_4)
        Me.Controls.Add(Me._Txt1_3)
        Me.Controls.Add(Me._Txt1_2)
        Me.Controls.Add(Me._Txt1_1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lblwrong)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(11, 57)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "hangman"
        CType(Me.Txt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
