<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinal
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
        Me.lblTopic = New System.Windows.Forms.Label()
        Me.lblWager1 = New System.Windows.Forms.Label()
        Me.txtWager1 = New System.Windows.Forms.TextBox()
        Me.lblWager2 = New System.Windows.Forms.Label()
        Me.txtWager2 = New System.Windows.Forms.TextBox()
        Me.lblWager3 = New System.Windows.Forms.Label()
        Me.txtWager3 = New System.Windows.Forms.TextBox()
        Me.btnWager = New System.Windows.Forms.Button()
        Me.pnlQuestion = New System.Windows.Forms.Panel()
        Me.pnlAnswer = New System.Windows.Forms.Panel()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.btnShowAnswer = New System.Windows.Forms.Button()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.chkP1 = New System.Windows.Forms.CheckBox()
        Me.chkP2 = New System.Windows.Forms.CheckBox()
        Me.chkP3 = New System.Windows.Forms.CheckBox()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.pnlQuestion.SuspendLayout()
        Me.pnlAnswer.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTopic
        '
        Me.lblTopic.Font = New System.Drawing.Font("Impact", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopic.ForeColor = System.Drawing.Color.Yellow
        Me.lblTopic.Location = New System.Drawing.Point(12, 9)
        Me.lblTopic.Name = "lblTopic"
        Me.lblTopic.Size = New System.Drawing.Size(676, 45)
        Me.lblTopic.TabIndex = 0
        Me.lblTopic.Text = "Final Jeopardy!"
        '
        'lblWager1
        '
        Me.lblWager1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWager1.ForeColor = System.Drawing.Color.White
        Me.lblWager1.Location = New System.Drawing.Point(12, 70)
        Me.lblWager1.Name = "lblWager1"
        Me.lblWager1.Size = New System.Drawing.Size(200, 26)
        Me.lblWager1.TabIndex = 1
        Me.lblWager1.Text = "Player 1 (A) wager:"
        '
        'txtWager1
        '
        Me.txtWager1.Location = New System.Drawing.Point(40, 100)
        Me.txtWager1.Name = "txtWager1"
        Me.txtWager1.Size = New System.Drawing.Size(100, 20)
        Me.txtWager1.TabIndex = 2
        '
        'lblWager2
        '
        Me.lblWager2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWager2.ForeColor = System.Drawing.Color.White
        Me.lblWager2.Location = New System.Drawing.Point(250, 70)
        Me.lblWager2.Name = "lblWager2"
        Me.lblWager2.Size = New System.Drawing.Size(200, 26)
        Me.lblWager2.TabIndex = 3
        Me.lblWager2.Text = "Player 2 (G) wager:"
        '
        'txtWager2
        '
        Me.txtWager2.Location = New System.Drawing.Point(278, 100)
        Me.txtWager2.Name = "txtWager2"
        Me.txtWager2.Size = New System.Drawing.Size(100, 20)
        Me.txtWager2.TabIndex = 4
        '
        'lblWager3
        '
        Me.lblWager3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWager3.ForeColor = System.Drawing.Color.White
        Me.lblWager3.Location = New System.Drawing.Point(488, 70)
        Me.lblWager3.Name = "lblWager3"
        Me.lblWager3.Size = New System.Drawing.Size(200, 26)
        Me.lblWager3.TabIndex = 5
        Me.lblWager3.Text = "Player 3 (L) wager:"
        '
        'txtWager3
        '
        Me.txtWager3.Location = New System.Drawing.Point(516, 100)
        Me.txtWager3.Name = "txtWager3"
        Me.txtWager3.Size = New System.Drawing.Size(100, 20)
        Me.txtWager3.TabIndex = 6
        '
        'btnWager
        '
        Me.btnWager.BackColor = System.Drawing.SystemColors.Control
        Me.btnWager.Location = New System.Drawing.Point(290, 135)
        Me.btnWager.Name = "btnWager"
        Me.btnWager.Size = New System.Drawing.Size(120, 35)
        Me.btnWager.TabIndex = 7
        Me.btnWager.Text = "Place Wagers"
        Me.btnWager.UseVisualStyleBackColor = True
        '
        'pnlQuestion
        '
        Me.pnlQuestion.Controls.Add(Me.btnShowAnswer)
        Me.pnlQuestion.Controls.Add(Me.lblQuestion)
        Me.pnlQuestion.Location = New System.Drawing.Point(12, 180)
        Me.pnlQuestion.Name = "pnlQuestion"
        Me.pnlQuestion.Size = New System.Drawing.Size(676, 130)
        Me.pnlQuestion.TabIndex = 8
        Me.pnlQuestion.Visible = False
        '
        'pnlAnswer
        '
        Me.pnlAnswer.Controls.Add(Me.btnFinish)
        Me.pnlAnswer.Controls.Add(Me.chkP3)
        Me.pnlAnswer.Controls.Add(Me.chkP2)
        Me.pnlAnswer.Controls.Add(Me.chkP1)
        Me.pnlAnswer.Controls.Add(Me.lblAnswer)
        Me.pnlAnswer.Location = New System.Drawing.Point(12, 315)
        Me.pnlAnswer.Name = "pnlAnswer"
        Me.pnlAnswer.Size = New System.Drawing.Size(676, 120)
        Me.pnlAnswer.TabIndex = 9
        Me.pnlAnswer.Visible = False
        '
        'lblQuestion
        '
        Me.lblQuestion.Font = New System.Drawing.Font("Impact", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.ForeColor = System.Drawing.Color.White
        Me.lblQuestion.Location = New System.Drawing.Point(0, 0)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(676, 85)
        Me.lblQuestion.TabIndex = 10
        Me.lblQuestion.Text = "Question"
        '
        'btnShowAnswer
        '
        Me.btnShowAnswer.BackColor = System.Drawing.SystemColors.Control
        Me.btnShowAnswer.Location = New System.Drawing.Point(278, 90)
        Me.btnShowAnswer.Name = "btnShowAnswer"
        Me.btnShowAnswer.Size = New System.Drawing.Size(120, 35)
        Me.btnShowAnswer.TabIndex = 11
        Me.btnShowAnswer.Text = "Show Answer"
        Me.btnShowAnswer.UseVisualStyleBackColor = True
        '
        'lblAnswer
        '
        Me.lblAnswer.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.Color.White
        Me.lblAnswer.Location = New System.Drawing.Point(0, 0)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(676, 30)
        Me.lblAnswer.TabIndex = 12
        Me.lblAnswer.Text = "Answer:"
        '
        'chkP1
        '
        Me.chkP1.ForeColor = System.Drawing.Color.White
        Me.chkP1.Location = New System.Drawing.Point(10, 40)
        Me.chkP1.Name = "chkP1"
        Me.chkP1.Size = New System.Drawing.Size(200, 24)
        Me.chkP1.TabIndex = 13
        Me.chkP1.Text = "Player 1 (A) is right"
        '
        'chkP2
        '
        Me.chkP2.ForeColor = System.Drawing.Color.White
        Me.chkP2.Location = New System.Drawing.Point(238, 40)
        Me.chkP2.Name = "chkP2"
        Me.chkP2.Size = New System.Drawing.Size(200, 24)
        Me.chkP2.TabIndex = 14
        Me.chkP2.Text = "Player 2 (G) is right"
        '
        'chkP3
        '
        Me.chkP3.ForeColor = System.Drawing.Color.White
        Me.chkP3.Location = New System.Drawing.Point(466, 40)
        Me.chkP3.Name = "chkP3"
        Me.chkP3.Size = New System.Drawing.Size(200, 24)
        Me.chkP3.TabIndex = 15
        Me.chkP3.Text = "Player 3 (L) is right"
        '
        'btnFinish
        '
        Me.btnFinish.BackColor = System.Drawing.SystemColors.Control
        Me.btnFinish.Location = New System.Drawing.Point(278, 75)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(120, 35)
        Me.btnFinish.TabIndex = 16
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = True
        '
        'frmFinal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(700, 447)
        Me.Controls.Add(Me.pnlAnswer)
        Me.Controls.Add(Me.pnlQuestion)
        Me.Controls.Add(Me.btnWager)
        Me.Controls.Add(Me.txtWager3)
        Me.Controls.Add(Me.lblWager3)
        Me.Controls.Add(Me.txtWager2)
        Me.Controls.Add(Me.lblWager2)
        Me.Controls.Add(Me.txtWager1)
        Me.Controls.Add(Me.lblWager1)
        Me.Controls.Add(Me.lblTopic)
        Me.Name = "frmFinal"
        Me.Text = "Final Jeopardy"
        Me.pnlQuestion.ResumeLayout(False)
        Me.pnlAnswer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTopic As Label
    Friend WithEvents lblWager1 As Label
    Friend WithEvents txtWager1 As TextBox
    Friend WithEvents lblWager2 As Label
    Friend WithEvents txtWager2 As TextBox
    Friend WithEvents lblWager3 As Label
    Friend WithEvents txtWager3 As TextBox
    Friend WithEvents btnWager As Button
    Friend WithEvents pnlQuestion As Panel
    Friend WithEvents pnlAnswer As Panel
    Friend WithEvents lblQuestion As Label
    Friend WithEvents btnShowAnswer As Button
    Friend WithEvents lblAnswer As Label
    Friend WithEvents chkP1 As CheckBox
    Friend WithEvents chkP2 As CheckBox
    Friend WithEvents chkP3 As CheckBox
    Friend WithEvents btnFinish As Button
End Class
