<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblClue = New System.Windows.Forms.Label()
        Me.lblNameTitle = New System.Windows.Forms.Label()
        Me.lblAnswers = New System.Windows.Forms.Label()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.chk9 = New System.Windows.Forms.CheckBox()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.chk4 = New System.Windows.Forms.CheckBox()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.btnClues = New System.Windows.Forms.Button()
        Me.lblNoOfQuestions = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hscrNumberOfQuestions = New System.Windows.Forms.HScrollBar()
        Me.btnAnswers = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.lblClue)
        Me.GroupBox1.Controls.Add(Me.lblNameTitle)
        Me.GroupBox1.Controls.Add(Me.lblAnswers)
        Me.GroupBox1.Controls.Add(Me.lblQuestion)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(42, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1188, 565)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Missing Vowels"
        '
        'lblClue
        '
        Me.lblClue.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblClue.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClue.ForeColor = System.Drawing.Color.Black
        Me.lblClue.Location = New System.Drawing.Point(119, 32)
        Me.lblClue.Name = "lblClue"
        Me.lblClue.Size = New System.Drawing.Size(1041, 47)
        Me.lblClue.TabIndex = 3
        Me.lblClue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClue.Visible = False
        '
        'lblNameTitle
        '
        Me.lblNameTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNameTitle.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameTitle.ForeColor = System.Drawing.Color.Black
        Me.lblNameTitle.Location = New System.Drawing.Point(41, 32)
        Me.lblNameTitle.Name = "lblNameTitle"
        Me.lblNameTitle.Size = New System.Drawing.Size(81, 47)
        Me.lblNameTitle.TabIndex = 2
        Me.lblNameTitle.Text = "Clue:"
        Me.lblNameTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNameTitle.Visible = False
        '
        'lblAnswers
        '
        Me.lblAnswers.AutoEllipsis = True
        Me.lblAnswers.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAnswers.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswers.ForeColor = System.Drawing.Color.White
        Me.lblAnswers.Location = New System.Drawing.Point(41, 262)
        Me.lblAnswers.Name = "lblAnswers"
        Me.lblAnswers.Size = New System.Drawing.Size(1119, 286)
        Me.lblAnswers.TabIndex = 1
        Me.lblAnswers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnswers.Visible = False
        '
        'lblQuestion
        '
        Me.lblQuestion.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion.Font = New System.Drawing.Font("Comic Sans MS", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion.Location = New System.Drawing.Point(41, 102)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(1119, 138)
        Me.lblQuestion.TabIndex = 0
        Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.chk10)
        Me.GroupBox2.Controls.Add(Me.chk9)
        Me.GroupBox2.Controls.Add(Me.chk8)
        Me.GroupBox2.Controls.Add(Me.chk7)
        Me.GroupBox2.Controls.Add(Me.chk6)
        Me.GroupBox2.Controls.Add(Me.chk5)
        Me.GroupBox2.Controls.Add(Me.chk4)
        Me.GroupBox2.Controls.Add(Me.chk3)
        Me.GroupBox2.Controls.Add(Me.chk2)
        Me.GroupBox2.Controls.Add(Me.chk1)
        Me.GroupBox2.Controls.Add(Me.btnClues)
        Me.GroupBox2.Controls.Add(Me.lblNoOfQuestions)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.hscrNumberOfQuestions)
        Me.GroupBox2.Controls.Add(Me.btnAnswers)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.btnStop)
        Me.GroupBox2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(42, 583)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1188, 155)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Actions"
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Checked = True
        Me.chk10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk10.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk10.Location = New System.Drawing.Point(990, 120)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(140, 27)
        Me.chk10.TabIndex = 16
        Me.chk10.Tag = "10"
        Me.chk10.Text = "Numbers 11-20"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Checked = True
        Me.chk9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk9.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk9.Location = New System.Drawing.Point(990, 87)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(130, 27)
        Me.chk9.TabIndex = 15
        Me.chk9.Tag = "9"
        Me.chk9.Text = "Numbers 1-10"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Checked = True
        Me.chk8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8.Location = New System.Drawing.Point(990, 54)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(170, 27)
        Me.chk8.TabIndex = 14
        Me.chk8.Tag = "8"
        Me.chk8.Text = "Compound measures"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Checked = True
        Me.chk7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7.Location = New System.Drawing.Point(990, 22)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(101, 27)
        Me.chk7.TabIndex = 13
        Me.chk7.Tag = "7"
        Me.chk7.Text = "Statistics"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Checked = True
        Me.chk6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk6.Location = New System.Drawing.Point(823, 85)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(110, 27)
        Me.chk6.TabIndex = 12
        Me.chk6.Tag = "6"
        Me.chk6.Text = "Operations"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Checked = True
        Me.chk5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5.Location = New System.Drawing.Point(823, 53)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(103, 27)
        Me.chk5.TabIndex = 11
        Me.chk5.Tag = "5"
        Me.chk5.Text = "3D shapes"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Checked = True
        Me.chk4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk4.Location = New System.Drawing.Point(823, 24)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(141, 27)
        Me.chk4.TabIndex = 10
        Me.chk4.Tag = "4"
        Me.chk4.Text = "Units of weight"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Checked = True
        Me.chk3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk3.Location = New System.Drawing.Point(592, 88)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(138, 27)
        Me.chk3.TabIndex = 9
        Me.chk3.Tag = "3"
        Me.chk3.Text = "Units of length"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Checked = True
        Me.chk2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2.Location = New System.Drawing.Point(592, 55)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(103, 27)
        Me.chk2.TabIndex = 8
        Me.chk2.Tag = "2"
        Me.chk2.Text = "2D shapes"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Checked = True
        Me.chk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1.Location = New System.Drawing.Point(592, 22)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(214, 27)
        Me.chk1.TabIndex = 7
        Me.chk1.Tag = "1"
        Me.chk1.Text = "Triangles/Quadrilaterals"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'btnClues
        '
        Me.btnClues.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClues.ForeColor = System.Drawing.Color.Black
        Me.btnClues.Location = New System.Drawing.Point(396, 27)
        Me.btnClues.Name = "btnClues"
        Me.btnClues.Size = New System.Drawing.Size(100, 73)
        Me.btnClues.TabIndex = 6
        Me.btnClues.Text = "Show Clues"
        Me.btnClues.UseVisualStyleBackColor = True
        '
        'lblNoOfQuestions
        '
        Me.lblNoOfQuestions.AutoSize = True
        Me.lblNoOfQuestions.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfQuestions.Location = New System.Drawing.Point(392, 118)
        Me.lblNoOfQuestions.Name = "lblNoOfQuestions"
        Me.lblNoOfQuestions.Size = New System.Drawing.Size(27, 23)
        Me.lblNoOfQuestions.TabIndex = 5
        Me.lblNoOfQuestions.Text = "10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(85, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Number of questions"
        '
        'hscrNumberOfQuestions
        '
        Me.hscrNumberOfQuestions.LargeChange = 1
        Me.hscrNumberOfQuestions.Location = New System.Drawing.Point(255, 118)
        Me.hscrNumberOfQuestions.Maximum = 50
        Me.hscrNumberOfQuestions.Minimum = 1
        Me.hscrNumberOfQuestions.Name = "hscrNumberOfQuestions"
        Me.hscrNumberOfQuestions.Size = New System.Drawing.Size(116, 24)
        Me.hscrNumberOfQuestions.TabIndex = 3
        Me.hscrNumberOfQuestions.Value = 10
        '
        'btnAnswers
        '
        Me.btnAnswers.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnswers.ForeColor = System.Drawing.Color.Black
        Me.btnAnswers.Location = New System.Drawing.Point(145, 22)
        Me.btnAnswers.Name = "btnAnswers"
        Me.btnAnswers.Size = New System.Drawing.Size(100, 76)
        Me.btnAnswers.TabIndex = 2
        Me.btnAnswers.Text = "Show Answers"
        Me.btnAnswers.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Black
        Me.btnStart.Location = New System.Drawing.Point(19, 24)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(103, 73)
        Me.btnStart.TabIndex = 1
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.Black
        Me.btnStop.Location = New System.Drawing.Point(272, 25)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(99, 73)
        Me.btnStop.TabIndex = 0
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1242, 778)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Missing Vowels"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblAnswers As System.Windows.Forms.Label
    Friend WithEvents btnAnswers As System.Windows.Forms.Button
    Friend WithEvents lblClue As System.Windows.Forms.Label
    Friend WithEvents lblNameTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hscrNumberOfQuestions As System.Windows.Forms.HScrollBar
    Friend WithEvents lblNoOfQuestions As System.Windows.Forms.Label
    Friend WithEvents btnClues As System.Windows.Forms.Button
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox

End Class
