<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScores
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
        Me.lblOver = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.lbl2nd = New System.Windows.Forms.Label()
        Me.lbl3rd = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnPlaySame = New System.Windows.Forms.Button()
        Me.btnPlayReset = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOver
        '
        Me.lblOver.AutoSize = True
        Me.lblOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOver.Location = New System.Drawing.Point(280, 9)
        Me.lblOver.Name = "lblOver"
        Me.lblOver.Size = New System.Drawing.Size(381, 73)
        Me.lblOver.TabIndex = 0
        Me.lblOver.Text = "Game Over!"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Pizza_Eating_Contest_trophy
        Me.PictureBox1.Location = New System.Drawing.Point(399, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 154)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblWinner
        '
        Me.lblWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinner.Location = New System.Drawing.Point(8, 242)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(942, 52)
        Me.lblWinner.TabIndex = 2
        Me.lblWinner.Text = "Winner:"
        Me.lblWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2nd
        '
        Me.lbl2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2nd.Location = New System.Drawing.Point(2, 319)
        Me.lbl2nd.Name = "lbl2nd"
        Me.lbl2nd.Size = New System.Drawing.Size(388, 31)
        Me.lbl2nd.TabIndex = 3
        Me.lbl2nd.Text = "Second:"
        Me.lbl2nd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl3rd
        '
        Me.lbl3rd.AutoSize = True
        Me.lbl3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3rd.Location = New System.Drawing.Point(577, 319)
        Me.lbl3rd.Name = "lbl3rd"
        Me.lbl3rd.Size = New System.Drawing.Size(84, 31)
        Me.lbl3rd.TabIndex = 4
        Me.lbl3rd.Text = "Third:"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(2, 466)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnPlaySame
        '
        Me.btnPlaySame.Location = New System.Drawing.Point(478, 430)
        Me.btnPlaySame.Name = "btnPlaySame"
        Me.btnPlaySame.Size = New System.Drawing.Size(132, 49)
        Me.btnPlaySame.TabIndex = 6
        Me.btnPlaySame.Text = "Play Again With Same Settings"
        Me.btnPlaySame.UseVisualStyleBackColor = True
        '
        'btnPlayReset
        '
        Me.btnPlayReset.Location = New System.Drawing.Point(340, 430)
        Me.btnPlayReset.Name = "btnPlayReset"
        Me.btnPlayReset.Size = New System.Drawing.Size(132, 49)
        Me.btnPlayReset.TabIndex = 7
        Me.btnPlayReset.Text = "Play Again With Different Settings"
        Me.btnPlayReset.UseVisualStyleBackColor = True
        '
        'frmScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 491)
        Me.Controls.Add(Me.btnPlayReset)
        Me.Controls.Add(Me.btnPlaySame)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lbl3rd)
        Me.Controls.Add(Me.lbl2nd)
        Me.Controls.Add(Me.lblWinner)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblOver)
        Me.MaximumSize = New System.Drawing.Size(978, 530)
        Me.MinimumSize = New System.Drawing.Size(978, 530)
        Me.Name = "frmScores"
        Me.Text = "Form5"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOver As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblWinner As Label
    Friend WithEvents lbl2nd As Label
    Friend WithEvents lbl3rd As Label
    Friend WithEvents btnExit As Button
    Friend WithEvents btnPlaySame As Button
    Friend WithEvents btnPlayReset As Button
End Class
